DELIMITER //
-- The Update of a Qty invoice: its header as editclientinvoiceCurrencyBnk saves it.
CREATE PROCEDURE editclientinvoiceCurrencyBnkEditing(IN pclientinvoiceid INT, IN pinvoicedate DATETIME, IN pinvoiceduedate DATE, IN ptermid INT, IN pnotes VARCHAR(1000),
  IN pinvoicenumber VARCHAR(50), IN pinvoiceamount DECIMAL(16,2), IN ptotaltax DECIMAL(16,2), IN ptotalLevy DECIMAL(16,2), IN puserid INT, IN pCurrencyid INT,
  IN pcurrencyRate DECIMAL(16,6), IN pwht DECIMAL(16,2), IN pBankChargeRate DECIMAL(16,6), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50),
  IN pDrAccountName VARCHAR(200), IN pQtyInvoice TINYINT, IN pBankId INT)
BEGIN
  UPDATE clientinvoices SET invoicedate = pinvoicedate, DueDate = pinvoiceduedate, termid = ptermid, invoicenotes = IFNULL(pnotes, ''), invoicenumber = pinvoicenumber,
    invoiceamount = pinvoiceamount, totaltax = ptotaltax, TotalLevy = ptotalLevy, userid = puserid, freightcurrencyid = pCurrencyid, currencyrate = IFNULL(pcurrencyRate, 1),
    WHT = IFNULL(pwht, 0), BankChargeRate = IFNULL(pBankChargeRate, 0), DrAccountID = pDrAccountID, DrAccountItemID = pDrAccountItemID,
    DrAccountType = IFNULL(pDrAccountType, ''), DrAccountName = IFNULL(pDrAccountName, ''), QtyInvoice = IFNULL(pQtyInvoice, 0), BankId = IFNULL(pBankId, 0)
  WHERE clientinvoiceid = pclientinvoiceid;
  -- The invoice reaches the books again (rule in postClientInvoice).
  CALL postClientInvoice(pclientinvoiceid);
END //
DELIMITER ;
