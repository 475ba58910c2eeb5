DELIMITER //
-- Shipment Booking: a yard container booked on the shipment booking pBookID (for the booking's client when given); the
-- container is BOOKED FOR SHIPMENT on it. (pYardType, the yard's agent, names nothing to keep.)
CREATE PROCEDURE editYardBookedContainer(IN pyardContainerID INT, IN pYardType VARCHAR(100), IN pBookID INT, IN pContainerID INT, IN pClientID INT)
BEGIN
  UPDATE yardcontainers SET BookID = pBookID, ClientID = IF(IFNULL(pClientID, 0) <> 0, pClientID, ClientID) WHERE yardContainerID = pyardContainerID;
  UPDATE shipmentcontainers SET BookingID = pBookID, containerStatus = 'BOOKED FOR SHIPMENT' WHERE shipmentcontainerid = pContainerID;
END //
DELIMITER ;
