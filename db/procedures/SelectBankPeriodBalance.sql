DELIMITER //
-- What went into bank pBankID less what came out of it from dat1 to dat2, as the books hold it (pBalance).
CREATE PROCEDURE SelectBankPeriodBalance(IN dat1 DATE, IN dat2 DATE, IN pBankID INT, OUT pBalance DECIMAL(16,2))
BEGIN
  SELECT IFNULL(SUM(IF(t.DrBankID = pBankID, t.transAmount, 0) - IF(t.CrBankID = pBankID, t.transAmount, 0)), 0) INTO pBalance
  FROM transactions t
  WHERE (t.DrBankID = pBankID OR t.CrBankID = pBankID) AND DATE(t.transDate) BETWEEN dat1 AND dat2;
END //
DELIMITER ;
