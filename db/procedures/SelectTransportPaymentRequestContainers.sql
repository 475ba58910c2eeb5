DELIMITER //
-- The transport request's print: the containers of the house BL's master.
CREATE PROCEDURE SelectTransportPaymentRequestContainers(IN pNorrarixID INT)
BEGIN
  SELECT sc.containerNumber Containers
  FROM norrarix n INNER JOIN shipmentcontainers sc ON sc.oceanmasterid = n.oceanmasterid
  WHERE n.norrarixid = pNorrarixID
  ORDER BY sc.containerNumber;
END //
DELIMITER ;
