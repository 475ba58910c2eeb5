DELIMITER //
CREATE PROCEDURE DeleteVehicles(IN pvehicleID INT)
BEGIN
  DELETE FROM log_companyvehicles WHERE VehicleID = pvehicleID;
END //
DELIMITER ;
