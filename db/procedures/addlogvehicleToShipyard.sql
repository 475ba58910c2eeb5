DELIMITER //
-- Logs the trip of a yard container to a shipyard and moves the container's yard record there.
CREATE PROCEDURE addlogvehicleToShipyard(IN pclientID INT, IN pvehicleID INT, IN pDriverID INT, IN pYardID INT, IN plogID INT, IN pDirection VARCHAR(10), IN pVehicleJobDate DATE, IN pContainerID INT, IN pDestinationType VARCHAR(30), IN pBookingID INT, IN pOrigin VARCHAR(150), IN pYardContainerID INT)
BEGIN
  INSERT INTO logvehicles (ClientID, VehicleID, CarNumber, DriverID, YardID, logID, Direction, VehicleJobDate, ContainerID, DestinationType, BookingID, Origin, YardContainerID)
  SELECT pclientID, pvehicleID, IFNULL((SELECT VehicleReg FROM log_companyvehicles WHERE VehicleID = pvehicleID), ''), pDriverID, pYardID, plogID,
    IFNULL(pDirection, ''), pVehicleJobDate, pContainerID, IFNULL(pDestinationType, ''), pBookingID, IFNULL(pOrigin, ''), pYardContainerID;
  UPDATE yardcontainers SET YardID = pYardID WHERE yardContainerID = pYardContainerID;
END //
DELIMITER ;
