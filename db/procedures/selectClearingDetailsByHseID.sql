DELIMITER //
-- BL/AWB Income / Expenditure: the shipment details of one house (its master's voyage details with the house), as the
-- manifest gives them (selectmanifest).
CREATE PROCEDURE selectClearingDetailsByHseID(IN phseID INT)
BEGIN
  SELECT om.ETA, om.Voyage, om.BillOfLading BillofLading, om.SailingDate, om.ContainerNumber, IFNULL(ct.containertypename, '') ContainerTypeName,
    IFNULL(v.vesselname, '') VesselName, IFNULL(c.clientname, '') Consignee, n.HouseBillOfLading HouseBillofLading, n.JobDescription Description, IFNULL(n.weight, 0) Weight,
    IFNULL(c.clientname, '') Clientname, IFNULL(c.clientaddress, '') clientaddress, om.BookingNumber, IFNULL(v.vesselname, '') vesselname, IFNULL(lp.portname, '') loadingport,
    IFNULL(dp.portname, '') destinationport, IFNULL(da.shippingagentname, '') destagent, IFNULL(da.shippingagentaddress, '') destagentaddress, IFNULL(n.volume, 0) volume,
    n.NoOfPkgs, IFNULL(sl.shippinglinename, '') shippinglinename, IFNULL(sl.shippinglineaddress, '') shippinglineaddress, om.NoOfUnits, om.SealNumber sealNumber,
    IFNULL(c.clientcity, '') Clientcity, IFNULL(c.clientphone, '') Clientphone, IFNULL(da.shippingagentcity, '') destagentcity, IFNULL(v.vesselname, '') vesname, n.notify,
    n.PackageType packagetype, om.Direction, IFNULL((SELECT SUM(p.packageweight) FROM packages p WHERE p.norrarixid = n.norrarixid), 0) packageweight,
    om.CEPSRotation cepsrotation, om.JobNumber, IFNULL(n.volume, 0) housevolume
  FROM norrarix n
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN containertypes ct ON ct.containertypeid = om.ContainerTypeID
    LEFT JOIN vessels v ON v.vesselid = om.VesselId
    LEFT JOIN ports lp ON lp.portid = om.PortOfLoadingId
    LEFT JOIN ports dp ON dp.portid = om.PortOfDischargeId
    LEFT JOIN shippingagents da ON da.shippingagentid = om.DestinationAgentId
    LEFT JOIN shippinglines sl ON sl.shippinglineid = om.ShippingLineId
  WHERE n.norrarixid = phseID;
END //
DELIMITER ;
