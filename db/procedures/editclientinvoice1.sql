DELIMITER //
CREATE PROCEDURE editclientinvoice1(IN pclientinvoiceid INT, IN pinvoicedate DATETIME, IN pTermId INT, IN pDueDate DATE, IN pnotes VARCHAR(1000),
  IN pinvoicenumber VARCHAR(50), IN pinvoiceamount DECIMAL(16,2), IN ptotaltax DECIMAL(16,2), IN ptotalLevy DECIMAL(16,2), IN puserid INT, IN pWHT DECIMAL(16,2),
  IN pCurrencyId INT, IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pDrAccountName VARCHAR(200),
  IN pContactPersonId INT, IN pInvoiceType VARCHAR(50), IN pTermsOfSale VARCHAR(100))
BEGIN
  UPDATE clientinvoices SET invoicedate = pinvoicedate, termid = pTermId, DueDate = pDueDate, invoicenotes = IFNULL(pnotes, ''),
    invoicenumber = pinvoicenumber, invoiceamount = pinvoiceamount, totaltax = ptotaltax, TotalLevy = ptotalLevy, userid = puserid, WHT = IFNULL(pWHT, 0),
    freightcurrencyid = pCurrencyId, currencyrate = IFNULL((SELECT exchangerate FROM freightcurrencies WHERE freightcurrencyid = pCurrencyId), 1),
    DrAccountID = pDrAccountID, DrAccountItemID = pDrAccountItemID, DrAccountType = IFNULL(pDrAccountType, ''), DrAccountName = IFNULL(pDrAccountName, ''),
    ContactPersonId = pContactPersonId, InvoiceType = IFNULL(pInvoiceType, ''), TermsOfSale = IFNULL(pTermsOfSale, '')
  WHERE clientinvoiceid = pclientinvoiceid;
  -- The invoice reaches the books again (rule in postClientInvoice).
  CALL postClientInvoice(pclientinvoiceid);
END //
DELIMITER ;
