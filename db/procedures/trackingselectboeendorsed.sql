DELIMITER //
CREATE PROCEDURE trackingselectboeendorsed()
BEGIN
  SELECT n.norrarixid, n.oceanmasterid, IFNULL(c.clientname, '') clientname, om.BillOfLading billoflading, om.ContainerNumber containernumber, n.HouseBillOfLading housebilloflading,
    b.billofentrynumber, b.dateendorsed, f.fcvrnumber, IFNULL(f.dateissued, DATE '0001-01-01') dateissued, IFNULL(f.datereceived, DATE '0001-01-01') datereceived
  FROM norrarix n INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid LEFT JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN trackingboe b ON b.norrarixid = n.norrarixid LEFT JOIN trackingfcvr f ON f.norrarixid = n.norrarixid
  WHERE b.dateendorsed IS NOT NULL AND b.datedutypaid IS NULL
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
