DELIMITER //
-- A cash book adjustment of Bank Reconciliation (bank charges, interest, an error found on the statement): the bank's
-- account on one side (pbankIDDr or pbankIDCr names the bank), the account picked on the other, posted to the books as
-- BANKADJ-<transactionID> (rule in postTransaction).
CREATE PROCEDURE AdjustBankCashbook(IN pamountpaid DECIMAL(16,2), IN pdatepaid DATETIME, IN puserid INT, IN pbankIDDr INT, IN pbankIDCr INT, IN pRef VARCHAR(100),
  IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pDrAccountName VARCHAR(150), IN pCrAccountID INT, IN pCrAccountItemID INT,
  IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(150), IN pCurrencyId INT, IN pExChangeRate DECIMAL(16,6))
BEGIN
  -- The bank side names the bank's own item, so it moves with the bank.
  CALL postTransaction('', pamountpaid, pdatepaid, CONCAT('BANK RECONCILIATION ', IFNULL(pRef, '')),
    pDrAccountID, IFNULL((SELECT AccountItemID FROM banks WHERE bankid = pbankIDDr AND pbankIDDr <> 0), pDrAccountItemID), IFNULL(pbankIDDr, 0),
    pCrAccountID, IFNULL((SELECT AccountItemID FROM banks WHERE bankid = pbankIDCr AND pbankIDCr <> 0), pCrAccountItemID), IFNULL(pbankIDCr, 0),
    pCurrencyId, puserid, pRef);
  UPDATE transactions SET EntryKey = CONCAT('BANKADJ-', transactionID) WHERE transactionID = LAST_INSERT_ID() AND EntryKey = '';
END //
DELIMITER ;
