DELIMITER //
CREATE PROCEDURE selectcompanyTrucks()
BEGIN
  SELECT VehicleID CarID, VehicleReg carnumber FROM log_companyvehicles WHERE VehicleType LIKE '%TRUCK%' ORDER BY VehicleReg;
END //
DELIMITER ;
