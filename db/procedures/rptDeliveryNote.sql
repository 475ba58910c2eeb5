DELIMITER //
CREATE PROCEDURE rptDeliveryNote(IN pcontainernumber VARCHAR(100), IN phouseid INT)
BEGIN
  -- The delivery note of a house: one row per package received on it (or the house itself where none),
  -- with the container handed in where given. The user id some screens also pass is not needed.
  SELECT n.HouseBillOfLading housebilloflading,
    m.BillOfLading billoflading,
    v.vesselname vesselname,
    c.clientname clientname,
    m.ETA eta,
    IFNULL(p.description, n.JobDescription) description,
    IFNULL(p.NoOfPkgs, n.NoOfPkgs) noofpkgs,
    IFNULL(p.packagetype, n.PackageType) packagetype,
    IFNULL(p.packageweight, 0) packageweight,
    IF(IFNULL(pcontainernumber, '') = '', m.ContainerNumber, pcontainernumber) ContainerNumber,
    m.CEPSRotation cepsrotation,
    n.weight weight,
    n.norrarixid norrarixid,
    ct.containertypename containertypename,
    c.clientaddress clientaddress,
    c.clientcity clientcity,
    m.SealNumber sealnumber,
    pd.portname portname,
    c.clientcountry clientcountry,
    sl.shippinglinename Shippinglinename,
    sl.shippinglinecity ShippinglineCity,
    sl.shippinglinecountry ShippinglineCountry,
    c.clientcountry ClientCountry,
    m.ContainerMix ContainerMix,
    NULL DataColumn3
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.ShippingLineId
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN ports pd ON pd.portid = m.PortOfDischargeId
    LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
    LEFT JOIN packages p ON p.norrarixid = n.norrarixid
  WHERE n.norrarixid = phouseid
  ORDER BY p.packageid;
END //
DELIMITER ;
