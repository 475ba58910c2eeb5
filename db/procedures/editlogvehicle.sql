DELIMITER //
CREATE PROCEDURE editlogvehicle(IN pclientID INT, IN pvehicleID INT, IN pvehicle VARCHAR(50), IN pDriverID INT, IN pDriver VARCHAR(150), IN pYardID INT, IN plogID INT, IN pDirection VARCHAR(10), IN pVehicleJobDate DATE, IN pContainerID INT, IN pVehicleJobID INT, IN pJobDone TINYINT(1))
BEGIN
  UPDATE logvehicles SET ClientID = pclientID, VehicleID = pvehicleID, CarNumber = IFNULL(pvehicle, ''), DriverID = pDriverID, Driver = IFNULL(pDriver, ''),
    YardID = pYardID, logID = plogID, Direction = IFNULL(pDirection, ''), VehicleJobDate = pVehicleJobDate, ContainerID = pContainerID, JobDone = pJobDone
  WHERE VehicleJobID = pVehicleJobID;
END //
DELIMITER ;
