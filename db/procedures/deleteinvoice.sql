DELIMITER //
CREATE PROCEDURE deleteinvoice(IN pinvoiceid INT)
BEGIN
  DELETE FROM clientinvoicedetails WHERE invoiceid = pinvoiceid;
  DELETE FROM clientinvoices WHERE clientinvoiceid = pinvoiceid;
  -- What the invoice posted leaves the books (rule in postClientInvoice).
  CALL unpostTransactions(CONCAT('INV-', pinvoiceid));
END //
DELIMITER ;
