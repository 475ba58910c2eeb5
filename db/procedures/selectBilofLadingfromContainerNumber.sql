DELIMITER //
-- The house bill of lading carried in a container (the master's container, or one of its shipment containers), for the
-- container number typed on an expense request.
CREATE PROCEDURE selectBilofLadingfromContainerNumber(IN pcontainernumber VARCHAR(50))
BEGIN
  SELECT DISTINCT UPPER(TRIM(pcontainernumber)) containernumber, n.HouseBillOfLading housebilloflading
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN shipmentcontainers c ON c.oceanmasterid = m.oceanmasterid
  WHERE m.ContainerNumber = TRIM(pcontainernumber) OR c.containerNumber = TRIM(pcontainernumber)
  ORDER BY n.norrarixid;
END //
DELIMITER ;
