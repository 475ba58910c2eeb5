DELIMITER //
CREATE PROCEDURE selectCompanyVehiclesAndAssigned()
BEGIN
  SELECT v.VehicleID vehicleID, v.VehicleReg vehiclenumber, v.employeeUserID employeeid, IFNULL(e.employeename, '') employeename,
    IFNULL(e.employeephone, '') employeephone, IFNULL(e.employeelastname, '') employeeLastName,
    IFNULL(t.transportdestination, '') logLocationName, v.VehicleDescription
  FROM log_companyvehicles v
    LEFT JOIN employees e ON e.employeeid = v.employeeUserID
    LEFT JOIN transportdestination t ON t.transportdestinationID = v.VehicleLocationID
  ORDER BY v.VehicleReg;
END //
DELIMITER ;
