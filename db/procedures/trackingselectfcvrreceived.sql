DELIMITER //
CREATE PROCEDURE trackingselectfcvrreceived()
BEGIN
  SELECT n.norrarixid, n.oceanmasterid, IFNULL(c.clientname, '') clientname, om.BillOfLading billoflading, om.ContainerNumber containernumber, n.HouseBillOfLading housebilloflading,
    f.fcvrnumber, f.dateissued, f.datereceived
  FROM norrarix n INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid LEFT JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN trackingfcvr f ON f.norrarixid = n.norrarixid
  WHERE f.datereceived IS NOT NULL
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
