DELIMITER //
-- What went into (DR) and out of (CR) one bank before the period.
CREATE PROCEDURE selectbankAccountBF(IN pdatefrom DATE, IN pdateto DATE, IN pbankid INT, OUT pBalanceForwardCR DECIMAL(16,2), OUT pBalanceForwardDR DECIMAL(16,2))
BEGIN
  SELECT IFNULL(SUM(IF(b.AccountID <> 0 AND t.DrAccountID = b.AccountID AND t.DrAccountItemID = b.AccountItemID, 0, t.transAmount)), 0),
    IFNULL(SUM(IF(b.AccountID <> 0 AND t.DrAccountID = b.AccountID AND t.DrAccountItemID = b.AccountItemID, t.transAmount, 0)), 0)
  INTO pBalanceForwardCR, pBalanceForwardDR
  FROM transactions t JOIN banks b ON b.bankid = t.bankID
  WHERE t.bankID = pbankid AND DATE(t.transDate) < pdatefrom;
END //
DELIMITER ;
