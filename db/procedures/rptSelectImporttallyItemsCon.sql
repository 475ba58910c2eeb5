DELIMITER //
CREATE PROCEDURE rptSelectImporttallyItemsCon(IN ptype VARCHAR(10), IN pcontainernumber VARCHAR(100), IN pbilloflading VARCHAR(100))
BEGIN
  -- The packages and their items received in the container (ptype CON) or on the bill of lading (ptype BOL) tallied.
  SELECT c.clientname clientname,
    c.clientaddress clientaddress,
    c.clientcity clientcity,
    IFNULL(it.quantity, 0) Quantity,
    p.description description,
    p.packagetype packagetype,
    it.itemname itemname,
    it.itemdescription itemdescription,
    IF(ptype = 'CON', pcontainernumber, m.ContainerNumber) containernumber,
    p.NoOfPkgs noofpkgs
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN packages p ON p.norrarixid = n.norrarixid
    LEFT JOIN items it ON it.packageid = p.packageid
  WHERE IF(ptype = 'CON', (m.ContainerNumber = pcontainernumber OR m.oceanmasterid IN (SELECT oceanmasterid FROM shipmentcontainers WHERE containerNumber = pcontainernumber)), (m.BillOfLading = pbilloflading OR m.oceanmasterid IN (SELECT oceanmasterid FROM norrarix WHERE HouseBillOfLading = pbilloflading)))
  ORDER BY c.clientname, p.packageid, it.itemid;
END //
DELIMITER ;
