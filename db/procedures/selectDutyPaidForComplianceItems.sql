DELIMITER //
-- Job Progress, DUTY PAID FOR MANIFEST: the houses at the compliance stage of the tracking screen, with every
-- stage's record.
CREATE PROCEDURE selectDutyPaidForComplianceItems()
BEGIN
  SELECT v.ETA, v.NoOfUnits, v.BillOfLading, v.loadingport loadingPort, v.GrossWeight, v.Shipper shipper, v.vesselName, v.ContainerNumber,
    v.containertypename, v.containertype, v.cepsrotation, v.masteruser, v.packagetype PackageType, v.Category category, b.billofentrynumber, b.dateendorsed,
    b.datedutypaid, i.idfnumber, i.idfdate, i.idfdatesubmitted, i.invoicenumber idfinvoicenumber, f.fcvrnumber, f.dateissued fcvrdateissued,
    f.datereceived fcvrdatereceived, tc.compliancedate, tc.complianceofficer, tc.examinationofficer, tc.scan, tc.deliveryallowed, tc.nodeliveryreason,
    r.releasedate, r.delivered, r.datedelivered, v.clientname Clientname, v.clientaddress Clientaddress, v.clientcity Clientcity,
    IFNULL(c.clientcountry, '') Clientcountry, v.clientphone Clientphone, v.description Description, v.NoOfPkgs, v.HouseBillOfLading housebilloflading,
    v.dischargeport dischargePort, v.Direction, v.DeclarationNumber, v.NoOfPkgs Quantity, v.masterStamp, v.masterStamp Stamp, v.ShippinglineName ShippingLinename,
    n.notes Notes, v.ContainerStatus housestatus, v.TrackingStatus, v.TrackingStatus ClearingStage, v.Voyage, IFNULL(b.DutyAmount, 0) DutyAmount, v.BoxFileNo,
    IFNULL(x.ShippingLineCharges, 0) ShippingLineCharges, IFNULL(x.TerminalCharges, 0) TerminalCharges, v.ContainerMix, v.DateDocReceived, b.DutyAdviceDate,
    IFNULL(ce.employeename, '') comEmployeename, IFNULL(ce.employeelastname, '') comEmployeeLastname, tc.BOEStatus ComplianceBOEStatus, tc.DateDOIssued,
    x.ShippinglineReleaseDate, x.TerminalReleaseDate, x.ExamStartdate, x.ExamEnddate ExamEndDate, x.RelNotes, x.MDAInspection, v.JobType,
    IFNULL(xe.employeelastname, '') examEmployeeLastname, IFNULL(xe.employeename, '') examEmployeename, IFNULL(de.employeelastname, '') delEmployeeLastName,
    IFNULL(de.employeename, '') delEmployeename, TRIM(CONCAT(IFNULL(he.employeename, ''), ' ', IFNULL(he.employeelastname, ''))) EmployeeName,
    TRIM(CONCAT(IFNULL(se.employeename, ''), ' ', IFNULL(se.employeelastname, ''))) ShipLineEmployee, m.T20FT, m.F40FT, m.CarLCL CAR_LCL, m.LCL,
    m.T20FT + 2 * m.F40FT TUEs, v.dischargeterminalname, v.Critical
  FROM vwpackagemonitoring v
    INNER JOIN oceanmasters m ON m.oceanmasterid = v.OceanMasterId
    INNER JOIN norrarix n ON n.norrarixid = v.norrarixid
    LEFT JOIN clients c ON c.ClientId = v.clientid
    LEFT JOIN trackingidf i ON i.norrarixid = v.norrarixid
    LEFT JOIN trackingfcvr f ON f.norrarixid = v.norrarixid
    LEFT JOIN trackingboe b ON b.norrarixid = v.norrarixid
    LEFT JOIN trackingcompliance tc ON tc.norrarixid = v.norrarixid
    LEFT JOIN trackingshippingline ts ON ts.norrarixid = v.norrarixid
    LEFT JOIN trackingrelexam x ON x.norrarixid = v.norrarixid
    LEFT JOIN trackingrelease r ON r.norrarixid = v.norrarixid
    LEFT JOIN employees ce ON ce.employeeid = tc.EmployeeID
    LEFT JOIN employees se ON se.employeeid = ts.EmployeeID
    LEFT JOIN employees xe ON xe.employeeid = x.EmployeeID
    LEFT JOIN employees de ON de.employeeid = r.EmployeeID
    LEFT JOIN employees he ON he.employeeid = v.employeeid
  WHERE v.TrackingStatus = 'COMPLIANCE'
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
