DELIMITER //
CREATE PROCEDURE selectUndertakingLetter(IN pbillofLading VARCHAR(100))
BEGIN
  -- One row per house bill of lading with its consignee and master.
  -- The houses of the BL named, read by the undertaking letter.
  SELECT m.BillOfLading billoflading,
    v.vesselname vesselname,
    m.ContainerNumber containernumber,
    n.JobDescription description,
    n.NoOfPkgs noofpkgs,
    n.PackageType packagetype,
    ct.containertypename containertypename,
    m.NoOfUnits noofunits,
    m.ETA eta,
    m.CEPSRotation cepsrotation
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
  WHERE (m.BillOfLading = pbillofLading OR m.oceanmasterid IN (SELECT oceanmasterid FROM norrarix WHERE HouseBillOfLading = pbillofLading))
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
