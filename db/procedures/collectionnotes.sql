DELIMITER //
CREATE PROCEDURE collectionnotes(IN phouseid INT)
BEGIN
  -- The packages received on a house, for its collection (goods received) note.
  SELECT c.clientname clientname,
    p.description description,
    p.NoOfPkgs NoOfPkgs,
    p.PackageRemarks collectioncomments,
    n.HouseBillOfLading housebilloflading,
    p.packagestatus Packagestatus,
    c.clientnumber clientnumber,
    m.ContainerNumber containernumber,
    p.DateReceived collectiondate,
    p.packagetype packagetype,
    c.clientaddress clientaddress,
    c.clientcity clientcity,
    m.BillOfLading billoflading
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN packages p ON p.norrarixid = n.norrarixid
  WHERE n.norrarixid = phouseid
  ORDER BY p.packageid;
END //
DELIMITER ;
