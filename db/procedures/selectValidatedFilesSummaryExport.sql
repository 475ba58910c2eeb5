DELIMITER //
CREATE PROCEDURE selectValidatedFilesSummaryExport(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- One row per house bill of lading (the client's BL) with its master and the tracking stages entered on it.
  -- The export bills of entry validated (endorsed) in the period.
  SELECT m.BillOfLading BillOfLading,
    n.HouseBillOfLading housebilloflading,
    c.clientname clientname,
    n.JobDescription Description,
    v.vesselname vesselName,
    m.Voyage Voyage,
    m.ETA ETA,
    n.trackingstatus TrackingStatus,
    IF(co.DOIssued = 1, 'YES', 'NO') InternalDORelease,
    n.ContainerStatus ConsoStatus,
    (SELECT IFNULL(SUM(ci.invoiceamount), 0) FROM clientinvoices ci WHERE ci.houseid = n.norrarixid) TotalCharges,
    '' currencysymbol,
    pl.portname loadingPort,
    n.stamp DateDocsReceived,
    co.DateDOIssued InternalDOReleaseDate,
    n.notes ShippingRemarks,
    0 FreightAmount,
    'YES' ClearingByCompany,
    IF(n.ShowInManifest = 1, 'YES', 'NO') ManifestSent,
    m.ContainerMix ContainerMix,
    m.JobType jobType,
    n.stamp tDateDocReceived,
    n.ContainerStatus ContainerStatus,
    m.F40FT F40FT,
    m.T20FT T20FT,
    m.LCL LCL,
    m.CarLCL CAR_LCL,
    IF(m.AirFreight = 1 OR m.JobType = 'AIR WAYBILL', 1, 0) AirFreight,
    n.JobDescription JobDescription,
    IF(m.JobType = 'PICKUP', 1, 0) Pickup,
    x.TerminalReleaseDate TerminalReleaseDate,
    b.DutyAdviceDate DutyAdviceDate,
    b.datedutypaid DateDutyPaid,
    m.F40FT FTTYFile,
    m.T20FT TWTYFile
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN ports pl ON pl.portid = m.PortOfLoadingId
    LEFT JOIN trackingboe b ON b.norrarixid = n.norrarixid
    LEFT JOIN trackingcompliance co ON co.norrarixid = n.norrarixid
    LEFT JOIN trackingrelexam x ON x.norrarixid = n.norrarixid
  WHERE m.Direction = 'Export' AND DATE(b.dateendorsed) BETWEEN pdatefrom AND pdateto
  ORDER BY b.dateendorsed;
END //
DELIMITER ;
