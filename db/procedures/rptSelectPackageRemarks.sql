DELIMITER //
CREATE PROCEDURE rptSelectPackageRemarks(IN ptype VARCHAR(10), IN pcontainernumber VARCHAR(100), IN pbilloflading VARCHAR(100))
BEGIN
  -- The remarks on the packages received in the container (ptype CON) or on the bill of lading (ptype BOL) tallied.
  SELECT c.clientname clientname,
    CONCAT(p.description, ': ', p.PackageRemarks) PlaceOfReceipt
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN packages p ON p.norrarixid = n.norrarixid
  WHERE IF(ptype = 'CON', (m.ContainerNumber = pcontainernumber OR m.oceanmasterid IN (SELECT oceanmasterid FROM shipmentcontainers WHERE containerNumber = pcontainernumber)), (m.BillOfLading = pbilloflading OR m.oceanmasterid IN (SELECT oceanmasterid FROM norrarix WHERE HouseBillOfLading = pbilloflading))) AND p.PackageRemarks <> ''
  ORDER BY c.clientname;
END //
DELIMITER ;
