DELIMITER //
-- BL Billing Status, third list: the billed BLs whose bill is not yet dispatched, with their release and bill stages (the
-- compliance and IDF details this list's reader also takes are not kept by these stages and come blank).
CREATE PROCEDURE selectItemsReadyForBillingBilled()
BEGIN
  SELECT v.*, m.T20FT Twenty, m.F40FT Forty, 0 CAR_LCL, 0 ExWH, 0 ContainersDelivered, 0 ContainersLeft,
    '' idfnumber, '' idfinvoicenumber, 0 IncompleteIDF, 0 InvoiceSubmitted,
    '' ComplianceOfficer, '' ExaminationOfficer, 0 DeliveryAllowed, 0 Scan, '' nodeliveryreason, 0 Comtaskid, '' BOEStatus, 0 DeliveryOrderRequested, 0 DOIssued,
    0 LowRisk, '' comEmployeeName, '' comEmployeeLastName, '' comEmployeeMiddleName,
    IFNULL(r.delivered, 0) Delivered, IFNULL(r.Preventive, 0) CustomPreventive, IFNULL(r.PreventiveRemarks, '') PreventiveRemarks, IFNULL(r.GatedOut, 0) GatedOut,
    IFNULL(r.GatedOutRemarks, '') GatedOutRemarks, IFNULL(r.CompanyDelivery, 0) CompanyDelivery, IFNULL(r.ReadyForBilling, 0) ReadyForBilling,
    IFNULL(r.ReceivedBy, '') ReceivedBy, IFNULL(r.Waybill, '') WaybillNo, IFNULL(r.DeliveryRemarks, '') DeliveryRemarks, IFNULL(r.Warehouse, 0) Warehouse,
    '' relEmployeeName, '' relEmployeeLastName, '' relEmployeeMiddleName,
    t.BillAmount, t.BillNumber, t.Billed, t.BillDateUpdated, t.AccountsFileReceived, IFNULL(t.AccountsDateFileReceived, '2001-01-01') AccountsDateFileReceived,
    t.Dispatched, t.BillDelivered, IFNULL(t.DateBillDelivered, '2001-01-01') DateBillDelivered, t.BillReceivedBy, t.FullPaid,
    IFNULL(t.DateFullPaid, '2001-01-01') DateFullPaid, t.PartialPaid, IFNULL(t.DatePartialPaid, '2001-01-01') DatePartialPaid
  FROM vwpackagemonitoring v
    INNER JOIN trackingblbill t ON t.norrarixid = v.norrarixid
    INNER JOIN oceanmasters m ON m.oceanmasterid = v.OceanMasterId
    LEFT JOIN trackingrelease r ON r.norrarixid = v.norrarixid
  WHERE t.Billed = 1 AND t.Dispatched = 0
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
