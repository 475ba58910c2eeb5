DELIMITER //
CREATE PROCEDURE SelectClearingComplianceUpdated(IN pdatefrom DATE, IN pdateto DATE, IN pClientID INT)
BEGIN
  -- One row per house bill of lading (the client's BL) with its master and the tracking stages entered on it.
  -- The current state of the every job of one client (0: every client) whose compliance stage was entered or changed (DateUpdated) in the period.
  SELECT m.ETA ETA,
    m.NoOfUnits NoOfUnits,
    m.BillOfLading BillOfLading,
    pl.portname loadingPort,
    m.GrossWeight GrossWeight,
    fa.shippingagentname shipper,
    v.vesselname vesselName,
    m.ContainerNumber ContainerNumber,
    ct.containertypename containertypename,
    ct.containertype containertype,
    m.CEPSRotation cepsrotation,
    '' masteruser,
    n.PackageType PackageType,
    NULL category,
    b.billofentrynumber billofentrynumber,
    b.dateendorsed dateendorsed,
    b.datedutypaid datedutypaid,
    NULL idfnumber,
    i.idfdate idfdate,
    i.idfdatesubmitted idfdatesubmitted,
    NULL idfinvoicenumber,
    NULL fcvrnumber,
    f.dateissued fcvrdateissued,
    f.datereceived fcvrdatereceived,
    co.compliancedate compliancedate,
    CONCAT(IFNULL(ce.employeename,''),' ',IFNULL(ce.employeelastname,'')) complianceofficer,
    CONCAT(IFNULL(xe.employeename,''),' ',IFNULL(xe.employeelastname,'')) examinationofficer,
    co.scan scan,
    co.deliveryallowed deliveryallowed,
    co.nodeliveryreason nodeliveryreason,
    r.releasedate releasedate,
    IFNULL(r.delivered, 0) delivered,
    r.datedelivered datedelivered,
    c.clientname Clientname,
    c.clientaddress Clientaddress,
    c.clientcity Clientcity,
    c.clientcountry Clientcountry,
    c.clientphone Clientphone,
    n.JobDescription Description,
    n.NoOfPkgs NoOfPkgs,
    n.HouseBillOfLading housebilloflading,
    pd.portname dischargePort,
    m.Direction Direction,
    m.DeclarationNumber DeclarationNumber,
    n.NoOfPkgs Quantity,
    m.masterStamp masterStamp,
    sl.shippinglinename ShippingLinename,
    n.notes Notes,
    n.ContainerStatus housestatus,
    n.trackingstatus TrackingStatus,
    m.Voyage Voyage,
    b.DutyAmount DutyAmount,
    m.BoxFileNo BoxFileNo,
    x.ShippingLineCharges ShippingLineCharges,
    x.TerminalCharges TerminalCharges,
    m.ContainerMix ContainerMix,
    n.stamp DateDocReceived,
    b.DutyAdviceDate DutyAdviceDate,
    ce.employeename comEmployeename,
    ce.employeelastname comEmployeeLastname,
    co.BOEStatus ComplianceBOEStatus,
    co.DateDOIssued DateDOIssued,
    COALESCE(s.ShippinglineReleaseDate, x.ShippinglineReleaseDate) ShippinglineReleaseDate,
    m.JobType JobType
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.ShippingLineId
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN ports pl ON pl.portid = m.PortOfLoadingId
    LEFT JOIN ports pd ON pd.portid = m.PortOfDischargeId
    LEFT JOIN shippingagents fa ON fa.shippingagentid = m.ForwardingAgentId
    LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
    LEFT JOIN trackingboe b ON b.norrarixid = n.norrarixid
    LEFT JOIN trackingidf i ON i.norrarixid = n.norrarixid
    LEFT JOIN trackingfcvr f ON f.norrarixid = n.norrarixid
    INNER JOIN trackingcompliance co ON co.norrarixid = n.norrarixid
    LEFT JOIN trackingrelexam x ON x.norrarixid = n.norrarixid
    LEFT JOIN trackingshippingline s ON s.norrarixid = n.norrarixid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
    LEFT JOIN employees ce ON ce.employeeid = co.EmployeeID
    LEFT JOIN employees xe ON xe.employeeid = x.EmployeeID
  WHERE m.EstimateBL = 0 AND (pClientID = 0 OR n.clientid = pClientID) AND DATE(co.DateUpdated) BETWEEN pdatefrom AND pdateto
  ORDER BY DATE(co.DateUpdated), m.BillOfLading, n.HouseBillOfLading;
END //
DELIMITER ;
