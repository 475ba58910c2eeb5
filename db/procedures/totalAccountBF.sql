DELIMITER //
-- What the books hold on one account before the period (brought forward): its debits and credits.
CREATE PROCEDURE totalAccountBF(IN pdatefrom DATE, IN pdateto DATE, IN pAccID INT, IN pCurrencyId INT)
BEGIN
  SELECT IFNULL(SUM(l.Dr), 0) Dr, IFNULL(SUM(l.Cr), 0) Cr
  FROM vwtransactionlines l
  WHERE l.accountid = pAccID AND DATE(l.transDate) < pdatefrom AND (IFNULL(pCurrencyId, 0) = 0 OR l.CurrencyId = pCurrencyId);
END //
DELIMITER ;
