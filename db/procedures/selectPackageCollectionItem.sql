DELIMITER //
CREATE PROCEDURE selectPackageCollectionItem(IN phouseid INT)
BEGIN
  -- The items of the packages of a house with what of them was collected.
  SELECT p.description description,
    m.ContainerNumber containernumber,
    m.BillOfLading billoflading,
    p.packagestatus packagestatus,
    p.NoOfPkgs noofpkgs,
    it.itemname itemname,
    it.quantity quantity,
    IFNULL(it.quantitycollected, 0) quantitycollected,
    c.clientname clientname,
    c.ClientId clientid,
    c.clientaddress clientaddress,
    c.clientcity clientcity,
    it.lastdatecollected lastdatecollected,
    it.itemdescription ItemDescription
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN packages p ON p.norrarixid = n.norrarixid
    INNER JOIN items it ON it.packageid = p.packageid
  WHERE n.norrarixid = phouseid
  ORDER BY p.packageid, it.itemid;
END //
DELIMITER ;
