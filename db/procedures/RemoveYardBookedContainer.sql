DELIMITER //
-- Shipment Booking: a container taken off the booking pBookID (removed, FULL, or SHORT SHIPPED): it stays in its yard unbooked
-- and takes that status. The booked list gives no yard record id, so the container and booking find it.
CREATE PROCEDURE RemoveYardBookedContainer(IN pyardContainerID INT, IN pStatus VARCHAR(50), IN pBookID INT, IN pContainerID INT, IN pClientID INT)
BEGIN
  UPDATE yardcontainers SET BookID = 0 WHERE (yardContainerID = pyardContainerID OR (containerid = pContainerID AND BookID = pBookID)) AND BookID <> 0;
  UPDATE shipmentcontainers SET BookingID = 0, containerStatus = IF(IFNULL(pStatus, '') <> '', pStatus, containerStatus)
  WHERE shipmentcontainerid = pContainerID AND BookingID = pBookID;
END //
DELIMITER ;
