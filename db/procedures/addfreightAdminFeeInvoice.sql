DELIMITER //
-- An admin fee invoice for one fee period (pFeeDate); its number is its id.
CREATE PROCEDURE addfreightAdminFeeInvoice(IN pinvoicedate DATETIME, IN pnotes VARCHAR(1000), IN pinvoicestatus VARCHAR(50), IN pclientid INT, IN puserid INT,
  IN pInvoiceAmount DECIMAL(16,2), IN pInvoiceType VARCHAR(50), IN pFeeDate DATE, OUT pinvoiceid INT)
BEGIN
  INSERT INTO freightinvoices (invoicedate, notes, invoicestatus, clientid, userid, invoiceamount, InvoiceType, FeeDate)
  VALUES (pinvoicedate, IFNULL(pnotes, ''), IFNULL(pinvoicestatus, ''), pclientid, puserid, pInvoiceAmount, pInvoiceType, pFeeDate);
  SET pinvoiceid = LAST_INSERT_ID();
  UPDATE freightinvoices SET invoicenumber = CAST(pinvoiceid AS CHAR) WHERE freightinvoiceid = pinvoiceid;
END //
DELIMITER ;
