DELIMITER //
-- Cash & Bank A/Cs, ledger section: an amount moved between two freight ledger accounts, posted to transactions.
CREATE PROCEDURE addFreighttransaction(IN ptransAmount DECIMAL(16,2), IN ptransDate DATETIME, IN ptransDescription VARCHAR(500), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountName VARCHAR(150),
  IN pDrAccountType VARCHAR(50), IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountName VARCHAR(150), IN pCrAccountType VARCHAR(50), IN puserid INT)
BEGIN
  CALL postTransaction(CONCAT('FRLDG-', (SELECT IFNULL(MAX(transactionID), 0) + 1 FROM transactions)), ptransAmount, ptransDate, ptransDescription, pDrAccountID, pDrAccountItemID, 0,
    pCrAccountID, pCrAccountItemID, 0, 0, puserid, '');
END //
DELIMITER ;
