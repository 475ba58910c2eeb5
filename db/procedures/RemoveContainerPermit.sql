DELIMITER //
-- Shipment Booking: the export permit of a booked container is taken back.
CREATE PROCEDURE RemoveContainerPermit(IN pContainerPermit TINYINT(1), IN pcontainerID INT)
BEGIN
  UPDATE shipmentcontainers SET ContainerPermit = pContainerPermit WHERE shipmentcontainerid = pcontainerID;
END //
DELIMITER ;
