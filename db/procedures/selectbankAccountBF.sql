DELIMITER //
-- What went into (DR) and out of (CR) one bank before the period, from the books.
CREATE PROCEDURE selectbankAccountBF(IN pdatefrom DATE, IN pdateto DATE, IN pbankid INT, OUT pBalanceForwardCR DECIMAL(16,2), OUT pBalanceForwardDR DECIMAL(16,2))
BEGIN
  SELECT IFNULL(SUM(IF(t.CrBankID = pbankid, t.transAmount, 0)), 0), IFNULL(SUM(IF(t.DrBankID = pbankid, t.transAmount, 0)), 0)
  INTO pBalanceForwardCR, pBalanceForwardDR
  FROM transactions t
  WHERE (t.DrBankID = pbankid OR t.CrBankID = pbankid) AND DATE(t.transDate) < pdatefrom;
END //
DELIMITER ;
