DELIMITER //
-- Saves the charge of a freight invoice (pmasterid, the invoice's master, is not needed: the invoice keeps its house).
CREATE PROCEDURE editfreightinvoice(IN pfreightinvoiceid INT, IN pinvoicedate DATETIME, IN pnotes VARCHAR(1000), IN pinvoicenumber VARCHAR(50), IN pfreightcharge DECIMAL(16,2), IN pmasterid INT)
BEGIN
  UPDATE freightinvoices SET invoicedate = pinvoicedate, notes = IFNULL(pnotes, ''), invoicenumber = IFNULL(pinvoicenumber, invoicenumber), invoiceamount = pfreightcharge,
    invoicestatus = IF(totalamountpaid >= pfreightcharge AND pfreightcharge > 0, 'PAID', 'UNPAID')
  WHERE freightinvoiceid = pfreightinvoiceid;
END //
DELIMITER ;
