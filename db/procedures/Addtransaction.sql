DELIMITER //
-- A journal entry between two account items (Ledger Transaction of Bank/Cash Balance & Transactions and of Bank
-- Reconciliation), its own record in the books keyed JNL-<transactionID> (rule in postTransaction).
-- transaction.Addtransaction(curId, curRate) passes this set; its other overload (PtransactionDrAccountItemID,
-- PtransactionDestLocationID, PtransNumber, PreceiptNumber) cannot be served by the same procedure.
CREATE PROCEDURE Addtransaction(IN ptransAmount DECIMAL(16,2), IN ptransDate DATETIME, IN ptransDescription VARCHAR(500), IN pDrAccountID INT,
  IN pDrAccountItemID INT, IN pDrAccountName VARCHAR(150), IN pDrAccountType VARCHAR(50), IN pCrAccountID INT, IN pCrAccountItemID INT,
  IN pCrAccountName VARCHAR(150), IN pCrAccountType VARCHAR(50), IN puserid INT, IN pCurrencyId INT, IN pErate DECIMAL(16,6))
BEGIN
  CALL postTransaction('', ptransAmount, ptransDate, ptransDescription, pDrAccountID, pDrAccountItemID, 0, pCrAccountID, pCrAccountItemID, 0, pCurrencyId, puserid, '');
  UPDATE transactions SET EntryKey = CONCAT('JNL-', transactionID) WHERE transactionID = LAST_INSERT_ID() AND EntryKey = '';
END //
DELIMITER ;
