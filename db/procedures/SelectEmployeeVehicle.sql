DELIMITER //
-- The vehicles assigned to employee pEmployeeID.
CREATE PROCEDURE SelectEmployeeVehicle(IN pEmployeeID INT)
BEGIN
  SELECT VehicleID CarID, VehicleReg carnumber FROM log_companyvehicles WHERE employeeUserID = pEmployeeID ORDER BY VehicleReg;
END //
DELIMITER ;
