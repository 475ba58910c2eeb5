DELIMITER //
CREATE PROCEDURE deleteshipmentcontainer(IN pcontainerid INT)
BEGIN
  -- One container taken off its shipment.
  DELETE FROM shipmentcontainers WHERE shipmentcontainerid = pcontainerid;
END //
DELIMITER ;
