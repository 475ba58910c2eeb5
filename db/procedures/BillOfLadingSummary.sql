DELIMITER //
CREATE PROCEDURE BillOfLadingSummary(IN pBillofLading VARCHAR(100))
BEGIN
  SELECT v.ETA, v.NoOfUnits, v.BillOfLading, v.loadingport loadingPort, v.GrossWeight, v.Shipper shipper, v.vesselName, v.ContainerNumber, v.containertypename,
    v.containertype, v.cepsrotation, v.masteruser, v.packagetype PackageType, v.Category category, b.billofentrynumber, b.dateendorsed, b.datedutypaid,
    i.idfnumber, i.idfdate, i.idfdatesubmitted, i.invoicenumber idfinvoicenumber, f.fcvrnumber, f.dateissued fcvrdateissued, f.datereceived fcvrdatereceived,
    tc.compliancedate, tc.complianceofficer, tc.examinationofficer, tc.scan, tc.deliveryallowed, tc.nodeliveryreason, r.releasedate, r.delivered, r.datedelivered,
    v.clientname Clientname, v.clientaddress Clientaddress, v.clientcity Clientcity, IFNULL(c.clientcountry, '') Clientcountry, v.clientphone Clientphone,
    v.description Description, v.NoOfPkgs, v.HouseBillOfLading housebilloflading, v.dischargeport dischargePort, v.Direction, v.DeclarationNumber,
    v.NoOfPkgs Quantity, v.masterStamp
  FROM vwpackagemonitoring v
    LEFT JOIN clients c ON c.ClientId = v.clientid
    LEFT JOIN trackingboe b ON b.norrarixid = v.norrarixid
    LEFT JOIN trackingidf i ON i.norrarixid = v.norrarixid
    LEFT JOIN trackingfcvr f ON f.norrarixid = v.norrarixid
    LEFT JOIN trackingcompliance tc ON tc.norrarixid = v.norrarixid
    LEFT JOIN trackingrelease r ON r.norrarixid = v.norrarixid
  WHERE v.BillOfLading = pBillofLading
  ORDER BY v.HouseBillOfLading;
END //
DELIMITER ;
