DELIMITER //
-- The Re Export Report's details: the export picked (pexportID; 0: every export found) among the re-exports found by
-- pbilloflading (a package serial number or id, a master or house bill of lading, or a declaration number), with the
-- package, its client and the vessel, rotation and container of its bill of lading.
CREATE PROCEDURE rptSelectPackageReExports(IN pbilloflading VARCHAR(100), IN pexportID INT)
BEGIN
  SELECT IFNULL(v.vesselname, '') vesselname, m.ETA eta, IFNULL(m.BillOfLading, '') billoflading, CAST(IFNULL(m.Volume, 0) AS CHAR) volume,
    IFNULL(m.GrossWeight, 0) grossweight, IFNULL(m.ContainerNumber, '') containernumber, IFNULL(m.CEPSRotation, '') cepsrotation, m.RotationDate rotationdate,
    IFNULL(c.clientname, '') clientname, IFNULL(p.description, '') description, IFNULL(p.packagetype, '') packagetype, IFNULL(p.NoOfPkgs, 0) noofpkgs,
    x.quantity, x.declarationnumber, IFNULL(x.declarationdate, DATE(x.stamp)) declarationdate, IFNULL(p.packagetype, '') packagetypename
  FROM pkgexports x
    LEFT JOIN packages p ON p.packageid = x.packageid
    LEFT JOIN norrarix n ON n.norrarixid = p.norrarixid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN clients c ON c.ClientId = IF(IFNULL(p.clientid, 0) > 0, p.clientid, n.clientid)
  WHERE TRIM(IFNULL(pbilloflading, '')) <> '' AND (IFNULL(pexportID, 0) = 0 OR x.exportid = pexportID)
    AND (x.declarationnumber = TRIM(pbilloflading) OR p.SerialNo = TRIM(pbilloflading) OR CAST(p.packageid AS CHAR) = TRIM(pbilloflading)
      OR n.HouseBillOfLading = TRIM(pbilloflading) OR m.BillOfLading = TRIM(pbilloflading))
  ORDER BY x.exportid;
END //
DELIMITER ;
