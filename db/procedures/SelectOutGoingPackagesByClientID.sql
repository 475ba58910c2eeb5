DELIMITER //
-- The packages of client pClientID released out of the warehouse, for their tags.
CREATE PROCEDURE SelectOutGoingPackagesByClientID(IN pClientID INT)
BEGIN
  SELECT o.outgoingpackageID OutgoingPackageID, IFNULL(c.clientname, '') Clientname, o.OutgoingQty, p.description Description,
    o.CargoReleaseNo, p.SerialNo, p.NoOfItemsInPkg, p.DateReceived, p.packagetype PackageType
  FROM outgoingpackages o
    JOIN packages p ON p.packageid = o.PackageID
    LEFT JOIN clients c ON c.ClientId = p.clientid
  WHERE p.clientid = pClientID
  ORDER BY o.outgoingpackageID DESC;
END //
DELIMITER ;
