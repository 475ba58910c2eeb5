DELIMITER //
-- The bill stages of a house BL, with what its invoices have been paid and have due.
CREATE PROCEDURE selecttrackingblbill(IN pNorrarixID INT)
BEGIN
  SELECT b.norrarixid, b.BillAmount, b.BillNumber, b.BillCurrencyID, IFNULL(fc.currencysymbol, '') CurrencySymbol, b.BillStatus, b.Billed, b.BillDateUpdated,
    b.AccountsFileReceived, b.ReceivedRemarks AccountsRemarks, IFNULL(b.AccountsDateFileReceived, '2001-01-01') AccountsDateFileReceived,
    b.Dispatched, IFNULL(b.DateDispatched, '2001-01-01') DateDispatched, b.BillDelivered, IFNULL(b.DateBillDelivered, '2001-01-01') DateBillDelivered,
    b.BillReceivedBy, b.FullPaid, IFNULL(b.DateFullPaid, '2001-01-01') DateFullPaid, b.PartialPaid, IFNULL(b.DatePartialPaid, '2001-01-01') DatePartialPaid,
    IFNULL((SELECT SUM(ci.totalamountpaid) FROM clientinvoices ci WHERE ci.houseid = b.norrarixid), 0) BillAmountPaid,
    IFNULL((SELECT SUM(ci.invoiceamount - ci.discountamount - ci.totalamountpaid) FROM clientinvoices ci WHERE ci.houseid = b.norrarixid), 0) BillAmountDue,
    b.ReceivedRemarks, b.BilledRemarks, b.DispatchedRemarks, b.PaymentRemarks
  FROM trackingblbill b LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.BillCurrencyID
  WHERE b.norrarixid = pNorrarixID;
END //
DELIMITER ;
