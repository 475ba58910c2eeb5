DELIMITER //
CREATE PROCEDURE addReconciliationStatement(IN pDetails VARCHAR(255), IN pAdjustment VARCHAR(20), IN pReconciliationAmount DECIMAL(16,2), IN pReconciliationDate DATE,
  IN pCashBookBalance DECIMAL(16,2), IN pBankId INT)
BEGIN
  INSERT INTO reconciliationstatements (BankId, Details, Adjustment, Amount, ReconciliationDate, CashBookBalance)
  VALUES (pBankId, IFNULL(pDetails, ''), IFNULL(pAdjustment, 'Add'), IFNULL(pReconciliationAmount, 0), pReconciliationDate, IFNULL(pCashBookBalance, 0));
END //
DELIMITER ;
