DELIMITER //
CREATE PROCEDURE trackingselectreleased()
BEGIN
  SELECT n.norrarixid, n.oceanmasterid, IFNULL(c.clientname, '') clientname, om.BillOfLading billoflading, om.ContainerNumber containernumber, n.HouseBillOfLading housebilloflading,
    r.releasedate
  FROM norrarix n INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid LEFT JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE r.releasedate IS NOT NULL
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
