DELIMITER //
-- A deposit into, a withdrawal from or a transfer between banks (Bank/Cash Balance & Transactions, bank tab): the bank's
-- item on one side, the account picked on the other (pDrbankId / pCrbankId the banks of each side, 0 for none). The
-- entry is its own record in the books, keyed BANKTRANS-<transactionID> (rule in postTransaction); pType tells
-- Debit Bank, Credit Bank or Opening Balance and stays in the entry's description.
CREATE PROCEDURE editbankbalance1(IN pDrbankId INT, IN pCrbankId INT, IN pbankbalance DECIMAL(16,2), IN puserid INT, IN pdate DATETIME, IN pType VARCHAR(50),
  IN pChequeNo VARCHAR(50), IN pDescription VARCHAR(500), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pCrAccountID INT, IN pCrAccountItemID INT,
  IN pDrAccountType VARCHAR(50), IN pCrAccountType VARCHAR(50), IN pFixedAssetID INT, IN pErate DECIMAL(16,6), IN precipientid INT, IN pCurrencyId INT)
BEGIN
  CALL postTransaction('', pbankbalance, pdate, CONCAT(IFNULL(pDescription, ''), IF(IFNULL(pChequeNo, '') IN ('', 'NO CHEQUE'), '', CONCAT(' CHQ ', pChequeNo))),
    pDrAccountID, pDrAccountItemID, IFNULL(pDrbankId, 0), pCrAccountID, pCrAccountItemID, IFNULL(pCrbankId, 0), pCurrencyId, puserid, pChequeNo);
  UPDATE transactions SET EntryKey = CONCAT('BANKTRANS-', transactionID), receiptNumber = IFNULL(pType, '')
  WHERE transactionID = LAST_INSERT_ID() AND EntryKey = '';
END //
DELIMITER ;
