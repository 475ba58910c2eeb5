DELIMITER //
-- The invoice's final save: its date, notes, totals (in the local currency) and the currency it was billed in. The
-- screen then adds every line of its list again (addshipperinvoicedetailCurrency), so the lines saved before go.
CREATE PROCEDURE editshipperinvoiceCurrency(IN pshipperinvoiceid INT, IN pinvoicedate DATETIME, IN pnotes VARCHAR(500), IN pinvoicenumber VARCHAR(50),
  IN pinvoiceamount DECIMAL(16,2), IN ptotaltax DECIMAL(16,2), IN puserid INT, IN pCurrencyid INT, IN pcurrencyRate DECIMAL(16,6))
BEGIN
  UPDATE shipperinvoices SET invoicedate = IFNULL(pinvoicedate, invoicedate), invoicenotes = IFNULL(pnotes, ''),
    invoicenumber = IF(IFNULL(pinvoicenumber, '') = '', invoicenumber, pinvoicenumber), invoiceamount = IFNULL(pinvoiceamount, 0),
    totaltax = IFNULL(ptotaltax, 0), userid = IFNULL(puserid, userid), CurrencyId = IFNULL(pCurrencyid, 0), CurrencyRate = IFNULL(pcurrencyRate, 1)
  WHERE shipperinvoiceid = pshipperinvoiceid;
  DELETE FROM shipperinvoicedetails WHERE invoiceid = pshipperinvoiceid;
END //
DELIMITER ;
