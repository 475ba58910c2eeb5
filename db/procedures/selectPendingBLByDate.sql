DELIMITER //
CREATE PROCEDURE selectPendingBLByDate(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- One row per house bill of lading (the client's BL) with its master and the tracking stages entered on it.
  -- The BLs arriving (ETA) in the period and not yet delivered.
  SELECT n.stamp Stamp,
    m.BillOfLading BillOfLading,
    m.ContainerNumber ContainerNumber,
    m.NoOfUnits NoOfUnits,
    m.CEPSRotation cepsRotation,
    c.clientname ClientName,
    m.ETA ETA,
    n.JobDescription Description,
    n.NoOfPkgs NoOfPkgs,
    n.PackageType PackageType,
    COALESCE(s.ShippinglineReleaseDate, x.ShippinglineReleaseDate) ShippinglineReleaseDate,
    x.TerminalReleaseDate TerminalReleaseDate,
    x.ExamStartdate ExamStartdate,
    x.ExamEnddate ExamEndDate,
    r.DeliveryRemarks RelNotes,
    co.scan Scan,
    CONCAT(IFNULL(xe.employeename,''),' ',IFNULL(xe.employeelastname,'')) examinationofficer,
    m.ContainerMix ContainerMix,
    t.terminalname dischargeterminalname,
    m.T20FT Twenty,
    m.F40FT Forty,
    i.idfdatesubmitted idfdatesubmitted,
    co.compliancedate compliancedate,
    f.dateissued CCVRDate,
    r.datedelivered datedelivered,
    b.datedutypaid datedutypaid,
    m.masterStamp masterStamp,
    m.JobType JobType,
    m.Direction Direction,
    n.trackingstatus TrackingStatus,
    v.vesselname VesselName,
    n.ContainerStatus HouseStatus,
    m.F40FT F40FT,
    m.T20FT T20FT,
    NULL DataColumn4
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN terminals t ON t.terminalid = m.DischargeTerminalId
    LEFT JOIN trackingboe b ON b.norrarixid = n.norrarixid
    LEFT JOIN trackingidf i ON i.norrarixid = n.norrarixid
    LEFT JOIN trackingfcvr f ON f.norrarixid = n.norrarixid
    LEFT JOIN trackingcompliance co ON co.norrarixid = n.norrarixid
    LEFT JOIN trackingrelexam x ON x.norrarixid = n.norrarixid
    LEFT JOIN trackingshippingline s ON s.norrarixid = n.norrarixid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
    LEFT JOIN employees xe ON xe.employeeid = x.EmployeeID
  WHERE m.EstimateBL = 0 AND IFNULL(r.delivered, 0) = 0 AND m.ETA BETWEEN pdatefrom AND pdateto
  ORDER BY m.ETA, m.BillOfLading, n.HouseBillOfLading;
END //
DELIMITER ;
