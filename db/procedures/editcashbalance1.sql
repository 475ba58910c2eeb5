DELIMITER //
-- Cash put into or taken out of a cash account (Bank/Cash Balance & Transactions, cash tab): pType Debit Cash (the cash
-- item debited, the account picked credited) or Credit Cash (the reverse); pBankID is the bank of the account picked,
-- 0 for none. The entry is its own record in the books, keyed CASHTRANS-<transactionID> (rule in postTransaction).
CREATE PROCEDURE editcashbalance1(IN pcashbalance DECIMAL(16,2), IN puserid INT, IN pdate DATETIME, IN pType VARCHAR(50), IN pcharge VARCHAR(150),
  IN pDrAccountID INT, IN pDrAccountItemID INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pAccountName VARCHAR(150), IN pDrAccountType VARCHAR(50),
  IN pCrAccountType VARCHAR(50), IN pBankID INT, IN ptransactionDescription VARCHAR(500), IN pCurrencyId INT, IN pErate DECIMAL(16,6))
BEGIN
  CALL postTransaction('', pcashbalance, pdate, CONCAT(IF(pType = 'Debit Cash', 'CASH FROM ', 'CASH TO '), IFNULL(pcharge, ''), ' ', IFNULL(ptransactionDescription, '')),
    pDrAccountID, pDrAccountItemID, IF(pType = 'Debit Cash', 0, IFNULL(pBankID, 0)), pCrAccountID, pCrAccountItemID, IF(pType = 'Debit Cash', IFNULL(pBankID, 0), 0),
    pCurrencyId, puserid, '');
  UPDATE transactions SET EntryKey = CONCAT('CASHTRANS-', transactionID), receiptNumber = IFNULL(pType, '')
  WHERE transactionID = LAST_INSERT_ID() AND EntryKey = '';
END //
DELIMITER ;
