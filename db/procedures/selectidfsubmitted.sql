DELIMITER //
CREATE PROCEDURE selectidfsubmitted()
BEGIN
  SELECT n.norrarixid, n.oceanmasterid, IFNULL(c.clientname, '') clientname, om.BillOfLading billoflading, om.ContainerNumber containernumber,
    n.HouseBillOfLading housebilloflading, i.idfnumber, IFNULL(i.idfdate, DATE '0001-01-01') idfdate, i.idfdatesubmitted
  FROM norrarix n
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    INNER JOIN trackingidf i ON i.norrarixid = n.norrarixid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE i.idfdatesubmitted IS NOT NULL
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
