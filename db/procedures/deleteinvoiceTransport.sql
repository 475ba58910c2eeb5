DELIMITER //
-- Removes a transport invoice, its lines and what it and its withholding tax posted. Transport invoices are client invoices of InvoiceType
-- TRANSPORT raised on a log book trip (logID); they reach the books as every invoice does (postClientInvoice).
CREATE PROCEDURE deleteinvoiceTransport(IN pinvoiceid INT)
BEGIN
  UPDATE logbook SET Invoiced = 0 WHERE logID = (SELECT logID FROM clientinvoices WHERE clientinvoiceid = pinvoiceid);
  DELETE FROM clientinvoicedetails WHERE invoiceid = pinvoiceid;
  DELETE FROM clientinvoices WHERE clientinvoiceid = pinvoiceid;
  CALL unpostTransactions(CONCAT('INV-', pinvoiceid));
  CALL unpostTransactions(CONCAT('WHTT-', pinvoiceid));
END //
DELIMITER ;
