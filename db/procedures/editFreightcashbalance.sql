DELIMITER //
-- Cash & Bank A/Cs, cash section: an amount moved between a freight cash account and another account (the debited and
-- the credited one), posted to transactions.
CREATE PROCEDURE editFreightcashbalance(IN pcashbalance DECIMAL(16,2), IN puserid INT, IN pdate DATETIME, IN pType VARCHAR(50), IN pcharge VARCHAR(200), IN pDrAccountID INT, IN pDrAccountItemID INT,
  IN pCrAccountID INT, IN pCrAccountItemID INT, IN pDrAccountName VARCHAR(150), IN pCrAccountName VARCHAR(150), IN pDrAccountType VARCHAR(50), IN pCrAccountType VARCHAR(50),
  IN pBankID INT, IN ptransactionDescription VARCHAR(500))
BEGIN
  CALL postTransaction(CONCAT('FRCASH-', (SELECT IFNULL(MAX(transactionID), 0) + 1 FROM transactions)), pcashbalance, pdate,
    CONCAT(IFNULL(pType, ''), ' ', IFNULL(ptransactionDescription, '')), pDrAccountID, pDrAccountItemID, 0, pCrAccountID, pCrAccountItemID, IFNULL(pBankID, 0), 0, puserid, '');
END //
DELIMITER ;
