DELIMITER //
-- BL Track Report, bills list for one client: its BLs billed in the period, with what their invoices have still due.
CREATE PROCEDURE SelectTrackingCustomerInvoicesByClientDate(IN pClientID INT, IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT n.HouseBillOfLading HouseBillofLading, IFNULL(c.clientname, '') ClientName, b.BillDateUpdated, b.BillNumber, b.BillAmount, b.ServiceCharge TaxableCharge,
    b.OtherCharges, b.Tax BillTax, b.BillLevy, b.DateBillDelivered,
    IFNULL((SELECT SUM(ci.invoiceamount - ci.discountamount - ci.totalamountpaid) FROM clientinvoices ci WHERE ci.houseid = b.norrarixid), 0) BillAmountDue
  FROM trackingblbill b
    INNER JOIN norrarix n ON n.norrarixid = b.norrarixid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE b.Billed = 1 AND n.clientid = pClientID AND DATE(b.BillDate) BETWEEN pdatefrom AND pdateto
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
