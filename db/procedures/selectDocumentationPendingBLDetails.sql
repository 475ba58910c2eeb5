DELIMITER //
CREATE PROCEDURE selectDocumentationPendingBLDetails(IN pClientID INT)
BEGIN
  -- One row per house bill of lading (the client's BL) with its master and the tracking stages entered on it.
  -- The BLs of one client (0: every client) still waiting for their documents: no bill of entry yet, not delivered.
  SELECT n.stamp Stamp,
    m.BillOfLading BillOfLading,
    m.ContainerNumber ContainerNumber,
    m.ETA ETA,
    m.NoOfUnits NoOfUnits,
    b.billofentrynumber billofentrynumber,
    b.datedutypaid datedutypaid,
    m.SealNumber sealNumber,
    c.clientname ClientName,
    m.CEPSRotation CEPSRotation,
    b.dateendorsed dateEndorsed,
    sl.shippinglinename ShippingLinename,
    t.terminalname terminalName,
    m.RotationDate rotationdate,
    b.BOERemarks BOERemarks,
    n.trackingstatus TrackingStatus,
    n.HouseBillOfLading housebilloflading,
    m.ContainerMix ContainerMix,
    n.JobDescription Description,
    b.OfficeTrackingNo OfficeTrackingNo,
    b.DutyAdviceDate DutyAdviceDate,
    (m.T20FT + 2 * m.F40FT) TUEs,
    m.F40FT F40FT,
    m.T20FT T20FT,
    n.stamp DateDocReceived,
    m.Direction Direction,
    m.JobType JobType,
    v.vesselname VesselName,
    m.SailingDate SailingDate,
    n.ContainerStatus HouseStatus,
    b.OffenceReason OffenceReason,
    b.CurrencyRate CurrencyRate,
    b.FOBCurrency FOBCurrency,
    b.FOB FOB,
    b.OffenseDate OffenseDate,
    b.DutyDifference DutyDifference,
    b.PenaltyRaised PenaltyRaised,
    b.DutyAmount DutyAmount,
    d.deptname DeptName,
    n.ReferenceNumber ReferenceNumber,
    fa.shippingagentname fshippingagentname,
    m.masterStamp masterStamp,
    i.idfdatesubmitted idfdatesubmitted,
    f.dateissued CCVRDate,
    r.datedelivered datedelivered,
    m.T20FT Twenty,
    m.F40FT Forty,
    m.LCL LCL,
    CONCAT(IFNULL(e.employeename,''),' ',IFNULL(e.employeelastname,'')) Staff,
    m.CarLCL CAR_LCL,
    m.GrossWeight GrossWeight,
    n.ContainerStatus ContainerStatus
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN payrolldepts d ON d.deptid = m.DeptID
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.ShippingLineId
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN terminals t ON t.terminalid = m.DischargeTerminalId
    LEFT JOIN shippingagents fa ON fa.shippingagentid = m.ForwardingAgentId
    LEFT JOIN employees e ON e.employeeid = n.employeeid
    LEFT JOIN trackingboe b ON b.norrarixid = n.norrarixid
    LEFT JOIN trackingidf i ON i.norrarixid = n.norrarixid
    LEFT JOIN trackingfcvr f ON f.norrarixid = n.norrarixid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE m.EstimateBL = 0 AND IFNULL(r.delivered, 0) = 0 AND (pClientID = 0 OR n.clientid = pClientID) AND IFNULL(b.billofentrynumber, '') = ''
  ORDER BY m.ETA, m.BillOfLading, n.HouseBillOfLading;
END //
DELIMITER ;
