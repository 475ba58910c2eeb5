DELIMITER //
-- Vehicle plate numbers for the vehicle pickers: each vehicle with the employee it is assigned to.
CREATE PROCEDURE SelectDBVehicles()
BEGIN
  SELECT v.VehicleID CarID, v.VehicleReg carnumber, IFNULL(e.employeename, '') EmployeeName, IFNULL(e.employeelastname, '') employeeLastName,
    v.InternalVehicle Companycar
  FROM log_companyvehicles v LEFT JOIN employees e ON e.employeeid = v.employeeUserID
  ORDER BY v.VehicleReg;
END //
DELIMITER ;
