DELIMITER //
-- The master BLs that carry the container (on the master or among its containers).
CREATE PROCEDURE rptMasterDetails(IN pcontainer VARCHAR(100))
BEGIN
  SELECT DATE_FORMAT(om.ETA, '%d/%m/%Y') eta, TRIM(pcontainer) containernumber, om.BillOfLading billoflading FROM oceanmasters om
  WHERE TRIM(pcontainer) <> '' AND (om.ContainerNumber = TRIM(pcontainer)
    OR EXISTS (SELECT 1 FROM shipmentcontainers sc WHERE sc.oceanmasterid = om.oceanmasterid AND sc.containerNumber = TRIM(pcontainer)))
  ORDER BY om.ETA, om.oceanmasterid;
END //
DELIMITER ;
