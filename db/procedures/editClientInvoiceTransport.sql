DELIMITER //
-- Saves a transport invoice in the local currency against the receivable picked. Transport invoices are client invoices
-- of InvoiceType TRANSPORT raised on a log book trip (logID); they reach the books as every invoice does
-- (postClientInvoice).
CREATE PROCEDURE editClientInvoiceTransport(IN pclientinvoiceid INT, IN pinvoicedate DATETIME, IN pTermId INT, IN pDueDate DATE, IN pnotes VARCHAR(1000), IN pinvoicenumber VARCHAR(50),
  IN pinvoiceamount DECIMAL(16,2), IN ptotaltax DECIMAL(16,2), IN puserid INT, IN pclientid INT, IN plogID INT, IN pDrAccountID INT, IN pDrAccountItemID INT,
  IN pDrAccountType VARCHAR(50), IN pDrAccountName VARCHAR(200), IN ptotalLevy DECIMAL(16,2))
BEGIN
  UPDATE clientinvoices SET invoicedate = pinvoicedate, termid = IFNULL(pTermId, 0), DueDate = pDueDate, invoicenotes = IFNULL(pnotes, ''), invoicenumber = pinvoicenumber,
    invoiceamount = pinvoiceamount, totaltax = ptotaltax, TotalLevy = ptotalLevy, userid = puserid, clientid = pclientid, logID = plogID,
    freightcurrencyid = IFNULL((SELECT currencyid FROM currency LIMIT 1), 0), DrAccountID = pDrAccountID, DrAccountItemID = pDrAccountItemID,
    DrAccountType = IFNULL(pDrAccountType, ''), DrAccountName = IFNULL(pDrAccountName, '')
  WHERE clientinvoiceid = pclientinvoiceid;
  -- The lines are saved after this (addclientinvoicedetailTransport), so they replace what an earlier save wrote.
  DELETE FROM clientinvoicedetails WHERE invoiceid = pclientinvoiceid;
  CALL postClientInvoice(pclientinvoiceid);
END //
DELIMITER ;
