DELIMITER //
CREATE PROCEDURE selectExWarehousingContainersByDeliveryDate(IN pdatefrom DATE, IN pdateto DATE, IN pClientID INT, IN pShipLineID INT)
BEGIN
  -- One row per house bill of lading (the client's BL) with its master and the tracking stages entered on it.
  -- The warehouse (ex-warehousing) jobs of one client and shipping line (0: every one) delivered in the period.
  SELECT m.ETA eta,
    e.employeename employeename,
    x.TerminalReleaseDate TerminalReleaseDate,
    COALESCE(s.ShippinglineReleaseDate, x.ShippinglineReleaseDate) ShippinglineReleaseDate,
    n.JobDescription Description,
    m.BillOfLading billoflading,
    c.clientname clientname,
    m.NoOfUnits NoOfUnits,
    m.Status status,
    m.Direction direction,
    n.PackageType PackageType,
    n.NoOfPkgs NoOfPkgs,
    sl.shippinglinename shippinglinename,
    m.CarLCL CAR_LCL,
    m.T20FT T20FT,
    m.F40FT F40FT,
    (m.T20FT + 2 * m.F40FT) TUEs,
    m.LCL LCL,
    n.trackingstatus TrackingStatus,
    m.ContainerMix ContainerMix,
    m.JobType JobType,
    r.datedelivered DateCleared,
    b.datedutypaid DateDutyPaid,
    v.vesselname VesselName,
    i.idfdatesubmitted idfdatesubmitted,
    f.dateissued dateissued,
    f.datereceived datereceived,
    m.GrossWeight GrossWeight,
    n.ContainerStatus ContainerStatus,
    co.compliancedate ComplianceDate,
    DATEDIFF(r.datedelivered, m.ETA) ClearedDays,
    DATEDIFF(f.dateissued, m.ETA) CCVRDays
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.ShippingLineId
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN employees e ON e.employeeid = n.employeeid
    LEFT JOIN trackingboe b ON b.norrarixid = n.norrarixid
    LEFT JOIN trackingidf i ON i.norrarixid = n.norrarixid
    LEFT JOIN trackingfcvr f ON f.norrarixid = n.norrarixid
    LEFT JOIN trackingcompliance co ON co.norrarixid = n.norrarixid
    LEFT JOIN trackingrelexam x ON x.norrarixid = n.norrarixid
    LEFT JOIN trackingshippingline s ON s.norrarixid = n.norrarixid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE m.EstimateBL = 0 AND m.JobType = 'WAREHOUSE' AND (pClientID = 0 OR n.clientid = pClientID) AND (pShipLineID = 0 OR m.ShippingLineId = pShipLineID) AND DATE(r.datedelivered) BETWEEN pdatefrom AND pdateto
  ORDER BY r.datedelivered;
END //
DELIMITER ;
