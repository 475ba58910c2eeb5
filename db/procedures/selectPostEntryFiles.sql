DELIMITER //
CREATE PROCEDURE selectPostEntryFiles(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- One row per house bill of lading (the client's BL) with its master and the tracking stages entered on it.
  -- The post entries made in the period, one row each.
  SELECT m.BillOfLading BillOfLading,
    n.HouseBillOfLading housebilloflading,
    c.clientname clientname,
    n.JobDescription Description,
    v.vesselname vesselName,
    m.ETA ETA,
    n.trackingstatus TrackingStatus,
    (SELECT IFNULL(SUM(ci.invoiceamount), 0) FROM clientinvoices ci WHERE ci.houseid = n.norrarixid) TotalCharges,
    '' currencysymbol,
    pl.portname loadingPort,
    n.stamp DateDocsReceived,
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
    x.TerminalReleaseDate TerminalReleaseDate,
    b.DutyAdviceDate DutyAdviceDate,
    b.datedutypaid DateDutyPaid,
    pe.postentryDate PostEntryDate,
    pe.EntryNumber EntryNumber,
    pe.ReasonCode ReasonCode,
    pe.Remarks Remarks,
    pee.employeename Employeename,
    pee.employeelastname EmployeeLastName,
    pee.employeemiddlename EmployeeMiddleName
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN ports pl ON pl.portid = m.PortOfLoadingId
    LEFT JOIN trackingboe b ON b.norrarixid = n.norrarixid
    LEFT JOIN trackingrelexam x ON x.norrarixid = n.norrarixid
    INNER JOIN postentries pe ON pe.norrarixid = n.norrarixid
    LEFT JOIN employees pee ON pee.employeeid = pe.EmployeeId
  WHERE DATE(pe.postentryDate) BETWEEN pdatefrom AND pdateto
  ORDER BY pe.postentryDate;
END //
DELIMITER ;
