DELIMITER //
CREATE PROCEDURE editPortCallInvoice(IN ppackageid INT, IN pinvoiceid INT, IN pShortages INT)
BEGIN
  UPDATE portcallpackages SET Shortages = pShortages, InvoiceID = pinvoiceid
  WHERE packageid = ppackageid AND InvoiceID = 0;
END //
DELIMITER ;
