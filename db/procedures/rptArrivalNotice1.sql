DELIMITER //
-- The arrival notice of a house bill of lading (Arrival Note): one row per package received on it (or the house itself where
-- none), with its consignee, vessel, ports, container and shipping line.
CREATE PROCEDURE rptArrivalNotice1(IN pbilloflading VARCHAR(100))
BEGIN
  SELECT n.HouseBillOfLading housebilloflading, m.BillOfLading billoflading, IFNULL(v.vesselname, '') vesselname, c.clientname, m.ETA eta,
    IFNULL(p.description, n.JobDescription) description, IFNULL(p.NoOfPkgs, n.NoOfPkgs) noofpkgs, IFNULL(p.packagetype, n.PackageType) packagetype,
    IFNULL(p.packageweight, 0) packageweight, m.ContainerNumber, m.CEPSRotation cepsrotation, IFNULL(n.weight, 0) weight, n.norrarixid,
    IFNULL(ct.containertypename, '') containertypename, c.clientaddress, c.clientcity, m.SealNumber sealnumber, IFNULL(pd.portname, '') portname,
    c.clientcountry, IFNULL(sl.shippinglinename, '') Shippinglinename, IFNULL(sl.shippinglinecity, '') ShippinglineCity,
    IFNULL(sl.shippinglinecountry, '') ShippinglineCountry, m.ContainerMix, IFNULL(dt.terminalname, '') dischargeterminalname, c.clientemail Clientemail,
    IFNULL(i.PONumber, '') PONumber, n.ReferenceNumber, IFNULL(pl.portname, '') loadingport, IFNULL(pd.portname, '') dischargeport, m.JobNumber, m.JobType
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.ShippingLineId
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN ports pd ON pd.portid = m.PortOfDischargeId
    LEFT JOIN ports pl ON pl.portid = m.PortOfLoadingId
    LEFT JOIN terminals dt ON dt.terminalid = m.DischargeTerminalId
    LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
    LEFT JOIN trackingidf i ON i.norrarixid = n.norrarixid
    LEFT JOIN packages p ON p.norrarixid = n.norrarixid
  WHERE n.HouseBillOfLading = pbilloflading
  ORDER BY n.norrarixid, p.packageid;
END //
DELIMITER ;
