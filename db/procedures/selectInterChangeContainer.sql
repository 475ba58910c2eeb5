DELIMITER //
CREATE PROCEDURE selectInterChangeContainer(IN pTransID INT)
BEGIN
  SELECT ic.transContainerID, ic.ContainerID, IFNULL(sc.containerNumber, '') ContainerNumber
  FROM interchangecontainers ic LEFT JOIN shipmentcontainers sc ON sc.shipmentcontainerid = ic.ContainerID
  WHERE ic.InterChangeWaybillId = pTransID
  ORDER BY ic.transContainerID;
END //
DELIMITER ;
