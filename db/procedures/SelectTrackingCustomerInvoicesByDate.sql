DELIMITER //
-- BL Track Report, bills list: the bills of BLs at the stage picked in the period (see selecttrackingBillDeliveredRpt), with
-- what their invoices have still due.
CREATE PROCEDURE SelectTrackingCustomerInvoicesByDate(IN pdatefrom DATE, IN pdateto DATE, IN pStatus VARCHAR(50))
BEGIN
  SELECT n.HouseBillOfLading HouseBillofLading, IFNULL(c.clientname, '') ClientName, b.BillDateUpdated, b.BillNumber, b.BillAmount, b.ServiceCharge TaxableCharge,
    b.OtherCharges, b.Tax BillTax, b.BillLevy, b.DateBillDelivered,
    IFNULL((SELECT SUM(ci.invoiceamount - ci.discountamount - ci.totalamountpaid) FROM clientinvoices ci WHERE ci.houseid = b.norrarixid), 0) BillAmountDue
  FROM trackingblbill b
    INNER JOIN norrarix n ON n.norrarixid = b.norrarixid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE b.Billed = 1 AND CASE IFNULL(pStatus, '')
      WHEN 'COMPLETED' THEN DATE(b.BillDate) BETWEEN pdatefrom AND pdateto
      WHEN 'DISPATCHED' THEN b.Dispatched = 1 AND DATE(b.DateDispatched) BETWEEN pdatefrom AND pdateto
      WHEN 'DELIVERED' THEN b.BillDelivered = 1 AND DATE(b.DateBillDelivered) BETWEEN pdatefrom AND pdateto
      WHEN 'PENDING' THEN FALSE
      ELSE DATE(b.BillDateUpdated) BETWEEN pdatefrom AND pdateto END
  ORDER BY c.clientname, n.HouseBillOfLading;
END //
DELIMITER ;
