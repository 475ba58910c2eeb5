DELIMITER //
-- The container an expense request was made for (by id, or by the number typed, matched to the master's containers).
CREATE PROCEDURE selectPettyCashRequestContainer(IN pTransID INT)
BEGIN
  SELECT IFNULL(NULLIF(r.ContainerID, 0), IFNULL(c.shipmentcontainerid, 0)) ContainerID, IF(r.ContainerNumber <> '', r.ContainerNumber, IFNULL(c.containerNumber, '')) ContainerNumber,
    r.pettycashRequestid transContainerID
  FROM pettycashrequests r
    LEFT JOIN shipmentcontainers c ON c.shipmentcontainerid = r.ContainerID OR (r.ContainerID = 0 AND c.containerNumber = r.ContainerNumber AND c.oceanmasterid = r.oceanmasterid)
  WHERE r.pettycashRequestid = pTransID AND (r.ContainerID > 0 OR r.ContainerNumber <> '');
END //
DELIMITER ;
