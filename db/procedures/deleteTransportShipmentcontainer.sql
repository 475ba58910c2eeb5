DELIMITER //
CREATE PROCEDURE deleteTransportShipmentcontainer(IN pcontainerid INT)
BEGIN
  DELETE FROM shipmentcontainers WHERE shipmentcontainerid = pcontainerid;
END //
DELIMITER ;
