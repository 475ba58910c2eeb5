DELIMITER //
CREATE PROCEDURE addlogvehicle(IN pclientID INT, IN pvehicleID INT, IN pvehicle VARCHAR(50), IN pDriverID INT, IN pDriver VARCHAR(150), IN pYardID INT, IN plogID INT, IN pDirection VARCHAR(10), IN pVehicleJobDate DATE, IN pContainerID INT, IN pDestinationType VARCHAR(30), IN pBookingID INT, IN pJobDone TINYINT(1))
BEGIN
  INSERT INTO logvehicles (ClientID, VehicleID, CarNumber, DriverID, Driver, YardID, logID, Direction, VehicleJobDate, ContainerID, DestinationType, BookingID, JobDone)
  VALUES (pclientID, pvehicleID, IFNULL(pvehicle, ''), pDriverID, IFNULL(pDriver, ''), pYardID, plogID, IFNULL(pDirection, ''), pVehicleJobDate, pContainerID, IFNULL(pDestinationType, ''), pBookingID, pJobDone);
END //
DELIMITER ;
