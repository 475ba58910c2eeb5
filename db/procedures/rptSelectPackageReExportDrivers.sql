DELIMITER //
-- The drivers (wh_pkgexportdrivers) carrying the export picked (pexportID; 0: every export found) among the re-exports
-- found by pbilloflading (a package serial number or id, a master or house bill of lading, or a declaration number),
-- each with the quantity they carry, their vehicle's type and chassis, and the package and client of the export.
CREATE PROCEDURE rptSelectPackageReExportDrivers(IN pbilloflading VARCHAR(100), IN pexportID INT)
BEGIN
  SELECT d.drivername, d.licensenumber, d.vehiclenumber, d.quantity, x.declarationnumber,
    DATE_FORMAT(IFNULL(x.declarationdate, x.stamp), '%d/%m/%Y') declarationdate, IFNULL(p.description, '') description,
    IFNULL(c.clientname, '') clientname, IFNULL(m.BillOfLading, '') billoflading, IFNULL(p.NoOfPkgs, 0) NoofPkgs,
    IFNULL(vn.vehiclename, '') vehicleTypeName, IFNULL(ev.chasis, '') chasis, IFNULL(p.packagetype, '') PackageType
  FROM wh_pkgexportdrivers d
    INNER JOIN pkgexports x ON x.exportid = d.exportid
    LEFT JOIN packages p ON p.packageid = x.packageid
    LEFT JOIN norrarix n ON n.norrarixid = p.norrarixid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = IF(IFNULL(p.clientid, 0) > 0, p.clientid, n.clientid)
    LEFT JOIN exportvehicles ev ON ev.vehicleID = (SELECT MIN(e2.vehicleID) FROM exportvehicles e2 WHERE e2.vehicleNumber = d.vehiclenumber)
    LEFT JOIN vehiclenames vn ON vn.vehiclenameid = ev.vehiclenameID
  WHERE TRIM(IFNULL(pbilloflading, '')) <> '' AND (IFNULL(pexportID, 0) = 0 OR x.exportid = pexportID)
    AND (x.declarationnumber = TRIM(pbilloflading) OR p.SerialNo = TRIM(pbilloflading) OR CAST(p.packageid AS CHAR) = TRIM(pbilloflading)
      OR n.HouseBillOfLading = TRIM(pbilloflading) OR m.BillOfLading = TRIM(pbilloflading))
  ORDER BY x.exportid, d.drivername;
END //
DELIMITER ;
