DELIMITER //
-- Shipment Booking: the export permit of a booked container is taken (it may go through the Gate-In to the shipyard).
CREATE PROCEDURE addContainerPermit(IN pContainerPermit TINYINT(1), IN pcontainerID INT)
BEGIN
  UPDATE shipmentcontainers SET ContainerPermit = pContainerPermit WHERE shipmentcontainerid = pcontainerID;
END //
DELIMITER ;
