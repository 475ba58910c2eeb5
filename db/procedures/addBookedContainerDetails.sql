DELIMITER //
-- Shipping Activities, line / truck booking: a container of the terminal list booked on the booking just saved; it is BOOKED
-- FOR SHIPMENT on it, and so is its yard record.
CREATE PROCEDURE addBookedContainerDetails(IN pBookID INT, IN pContainerID INT)
BEGIN
  UPDATE shipmentcontainers SET BookingID = pBookID, containerStatus = 'BOOKED FOR SHIPMENT' WHERE shipmentcontainerid = pContainerID;
  UPDATE yardcontainers SET BookID = pBookID WHERE containerid = pContainerID;
END //
DELIMITER ;
