DELIMITER //
CREATE PROCEDURE BillOfLadingSummariesByClient(IN pClientID INT)
BEGIN
  -- One row per house bill of lading (the client's BL) with its master and the tracking stages entered on it.
  -- Every BL of one client (the client search of List of Jobs, BL Entries and Jobs Current State: no period).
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
    m.JobType JobType,
    x.TerminalReleaseDate TerminalReleaseDate,
    CONCAT(IFNULL(xe.employeename,''),' ',IFNULL(xe.employeelastname,'')) TermReleaseEmployee,
    xe.employeename examEmployeename,
    xe.employeelastname examEmployeeLastname,
    t.terminalname dischargeterminalname,
    se.employeename shiplineEmployeename,
    se.employeelastname ShiplineEmployeeLastname,
    IFNULL(s.DORelease, 0) DORelease,
    r.ReceivedBy ReceivedBy,
    r.Waybill WaybillNo,
    NULL IssueWithDelivery,
    re.employeelastname relEmployeeLastName,
    re.employeename relemployeename,
    NULL DataColumn1,
    r.DeliveryRemarks DeliveryRemarks
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.ShippingLineId
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN terminals t ON t.terminalid = m.DischargeTerminalId
    LEFT JOIN ports pl ON pl.portid = m.PortOfLoadingId
    LEFT JOIN ports pd ON pd.portid = m.PortOfDischargeId
    LEFT JOIN shippingagents fa ON fa.shippingagentid = m.ForwardingAgentId
    LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
    LEFT JOIN trackingboe b ON b.norrarixid = n.norrarixid
    LEFT JOIN trackingidf i ON i.norrarixid = n.norrarixid
    LEFT JOIN trackingfcvr f ON f.norrarixid = n.norrarixid
    LEFT JOIN trackingcompliance co ON co.norrarixid = n.norrarixid
    LEFT JOIN trackingrelexam x ON x.norrarixid = n.norrarixid
    LEFT JOIN trackingshippingline s ON s.norrarixid = n.norrarixid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
    LEFT JOIN employees ce ON ce.employeeid = co.EmployeeID
    LEFT JOIN employees xe ON xe.employeeid = x.EmployeeID
    LEFT JOIN employees se ON se.employeeid = s.EmployeeID
    LEFT JOIN employees re ON re.employeeid = r.EmployeeID
  WHERE m.EstimateBL = 0 AND n.clientid = pClientID
  ORDER BY m.ETA, m.BillOfLading, n.HouseBillOfLading;
END //
DELIMITER ;
