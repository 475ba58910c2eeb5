DELIMITER //
CREATE PROCEDURE editmasterexpenses(IN pinvoiceid INT, IN pinvoicedate DATETIME, IN pnotes VARCHAR(500), IN pinvoicenumber VARCHAR(100), IN pinvoiceamount DECIMAL(16,2),
  IN pchequenumber VARCHAR(50), IN ppaymode VARCHAR(150), IN phseid INT, IN pcustomerid INT, IN puserid INT,
  IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountName VARCHAR(150), IN pDrAccountType VARCHAR(50),
  IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountName VARCHAR(150), IN pCrAccountType VARCHAR(50),
  IN pBankID INT, IN pBL VARCHAR(100), IN pQtyCharge TINYINT(1), IN pExchRate DECIMAL(16,6), IN pCurID INT)
BEGIN
  UPDATE masterexpenses SET masterinvoicedate = DATE(pinvoicedate), masterinvoicenotes = IFNULL(pnotes, ''), masterinvoicenumber = IFNULL(pinvoicenumber, ''),
    masterinvoiceamount = IFNULL(pinvoiceamount, 0), chequenumber = IFNULL(pchequenumber, ''), paymode = IFNULL(ppaymode, ''), houseid = IFNULL(phseid, 0),
    clientid = IFNULL(pcustomerid, 0), userid = IFNULL(puserid, 0), DrAccountID = IFNULL(pDrAccountID, 0), DrAccountItemID = IFNULL(pDrAccountItemID, 0),
    DrAccountName = IFNULL(pDrAccountName, ''), DrAccountType = IFNULL(pDrAccountType, ''), CrAccountID = IFNULL(pCrAccountID, 0),
    CrAccountItemID = IFNULL(pCrAccountItemID, 0), CrAccountName = IFNULL(pCrAccountName, ''), CrAccountType = IFNULL(pCrAccountType, ''),
    bankID = IFNULL(pBankID, 0), BillOfLading = IFNULL(pBL, ''), QtyCharge = IFNULL(pQtyCharge, 0), ExchRate = IFNULL(pExchRate, 1), CurrencyID = IFNULL(pCurID, 0)
  WHERE masterexpenseid = pinvoiceid;
  -- The expense reaches the books as ME-<id> (rule in postTransaction): a later save of the same expense takes back its
  -- entry and posts it again; the paying bank moves with it.
  CALL unpostTransactions(CONCAT('ME-', pinvoiceid));
  CALL postTransaction(CONCAT('ME-', pinvoiceid), IFNULL(pinvoiceamount, 0), IFNULL(pinvoicedate, NOW()), CONCAT('EXPENSE ', IFNULL(pinvoicenumber, ''), ' ', IFNULL(pBL, '')),
    pDrAccountID, pDrAccountItemID, 0, pCrAccountID, pCrAccountItemID, IFNULL(pBankID, 0), pCurID, puserid, pchequenumber);
  UPDATE transactions SET receiptNumber = IFNULL(pinvoicenumber, ''), clientid = IFNULL(pcustomerid, 0), norrarixid = IFNULL(phseid, 0)
  WHERE EntryKey = CONCAT('ME-', pinvoiceid);
END //
DELIMITER ;
