DELIMITER //
CREATE PROCEDURE trackingselectdutypaid()
BEGIN
  SELECT n.norrarixid, n.oceanmasterid, IFNULL(c.clientname, '') clientname, om.BillOfLading billoflading, om.ContainerNumber containernumber, n.HouseBillOfLading housebilloflading,
    b.billofentrynumber, b.dateendorsed, b.datedutypaid
  FROM norrarix n INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid LEFT JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN trackingboe b ON b.norrarixid = n.norrarixid
  WHERE b.dateendorsed IS NOT NULL AND b.datedutypaid IS NOT NULL
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
