DELIMITER //
CREATE PROCEDURE deleteinvoice(IN pinvoiceid INT)
BEGIN
  DELETE FROM clientinvoicedetails WHERE invoiceid = pinvoiceid;
  DELETE FROM clientinvoices WHERE clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
