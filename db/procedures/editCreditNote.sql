DELIMITER //
-- Saves the credit note and takes its amount off what the invoice still owes (as a reduction, like a discount).
CREATE PROCEDURE editCreditNote(IN pInvoiceId INT, IN pCreditNoteId INT, IN pinvoicedate DATETIME, IN pnotes VARCHAR(1000), IN pinvoicenumber VARCHAR(50),
  IN pinvoiceamount DECIMAL(16,2), IN ptotaltax DECIMAL(16,2), IN ptotalLevy DECIMAL(16,2), IN puserid INT, IN pCurrencyId INT, IN pDrAccountID INT,
  IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pDrAccountName VARCHAR(200), IN pCrAccountID INT, IN pCrAccountItemID INT,
  IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(200))
BEGIN
  DECLARE vold DECIMAL(16,2) DEFAULT 0;
  SELECT amount INTO vold FROM creditnotes WHERE CreditNoteId = pCreditNoteId;
  UPDATE creditnotes SET invoiceid = pInvoiceId, creditnotedate = pinvoicedate, notes = IFNULL(pnotes, ''), creditnotenumber = IFNULL(pinvoicenumber, creditnotenumber),
    amount = pinvoiceamount, totaltax = IFNULL(ptotaltax, 0), TotalLevy = IFNULL(ptotalLevy, 0), userid = puserid, CurrencyId = IFNULL(pCurrencyId, 0),
    DrAccountID = IFNULL(pDrAccountID, 0), DrAccountItemID = IFNULL(pDrAccountItemID, 0), DrAccountType = IFNULL(pDrAccountType, ''), DrAccountName = IFNULL(pDrAccountName, ''),
    CrAccountID = IFNULL(pCrAccountID, 0), CrAccountItemID = IFNULL(pCrAccountItemID, 0), CrAccountType = IFNULL(pCrAccountType, ''), CrAccountName = IFNULL(pCrAccountName, '')
  WHERE CreditNoteId = pCreditNoteId;
  UPDATE clientinvoices SET discountamount = discountamount + pinvoiceamount - IFNULL(vold, 0) WHERE clientinvoiceid = pInvoiceId;
END //
DELIMITER ;
