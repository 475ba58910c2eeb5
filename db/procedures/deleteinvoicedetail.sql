DELIMITER //
-- Takes a line off its invoice; the invoice's entry in the books follows (rule in postClientInvoice).
CREATE PROCEDURE deleteinvoicedetail(IN pinvoicedetailid INT)
BEGIN
  DECLARE vinvoiceid INT DEFAULT 0;
  SELECT invoiceid INTO vinvoiceid FROM clientinvoicedetails WHERE invoicedetailid = pinvoicedetailid;
  DELETE FROM clientinvoicedetails WHERE invoicedetailid = pinvoicedetailid;
  CALL postClientInvoice(vinvoiceid);
END //
DELIMITER ;
