DELIMITER //
CREATE PROCEDURE SelectBankPeriodBalance(IN dat1 DATE, IN dat2 DATE, IN pBankID INT)
BEGIN
  SELECT IFNULL(SUM(IF(t.DrAccountType = 'Bank', t.transAmount, -t.transAmount)), 0) pBalance
  FROM transactions t
  WHERE t.bankID = pBankID AND DATE(t.transDate) BETWEEN dat1 AND dat2;
END //
DELIMITER ;
