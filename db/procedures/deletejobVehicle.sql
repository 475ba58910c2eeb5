DELIMITER //
CREATE PROCEDURE deletejobVehicle(IN pVehicleJobID INT, IN pContainerID INT)
BEGIN
  DELETE FROM logvehicles WHERE VehicleJobID = pVehicleJobID;
END //
DELIMITER ;
