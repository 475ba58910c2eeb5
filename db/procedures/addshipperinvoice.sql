DELIMITER //
-- Opens an invoice to the shipper for the master (its lines and totals come with editshipperinvoiceCurrency and
-- addshipperinvoicedetailCurrency); gives its id and its number SHI<id, six digits>.
CREATE PROCEDURE addshipperinvoice(IN pmasterid INT, IN pshipperid INT, IN puserid INT, OUT pinvoicenumber VARCHAR(50), OUT pinvoiceid INT)
BEGIN
  INSERT INTO shipperinvoices (oceanmasterid, shipperid, userid, invoicedate) VALUES (IFNULL(pmasterid, 0), IFNULL(pshipperid, 0), IFNULL(puserid, 0), NOW());
  SET pinvoiceid = LAST_INSERT_ID();
  SET pinvoicenumber = CONCAT('SHI', LPAD(pinvoiceid, 6, '0'));
  UPDATE shipperinvoices SET invoicenumber = pinvoicenumber WHERE shipperinvoiceid = pinvoiceid;
END //
DELIMITER ;
