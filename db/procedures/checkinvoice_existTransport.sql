DELIMITER //
-- The client's transport invoices already raised on the trip. Transport invoices are client invoices of InvoiceType
-- TRANSPORT raised on a log book trip (logID); they reach the books as every invoice does (postClientInvoice).
CREATE PROCEDURE checkinvoice_existTransport(IN pclientid INT, IN plogid INT)
BEGIN
  SELECT invoiceamount, totalamountpaid, invoiceamount - discountamount - totalamountpaid amountdue
  FROM clientinvoices WHERE clientid = pclientid AND logID = plogid AND InvoiceType = 'TRANSPORT' AND invoiceamount > 0;
END //
DELIMITER ;
