DELIMITER //
-- What the books hold on one account item before the period (brought forward): its debits and credits.
CREATE PROCEDURE totalAccountItemsBF(IN pdatefrom DATE, IN pdateto DATE, IN pAccItemID INT, IN pCurrencyId INT)
BEGIN
  SELECT IFNULL(SUM(l.Dr), 0) Dr, IFNULL(SUM(l.Cr), 0) Cr
  FROM vwtransactionlines l
  WHERE l.accountItemId = pAccItemID AND DATE(l.transDate) < pdatefrom AND (IFNULL(pCurrencyId, 0) = 0 OR l.CurrencyId = pCurrencyId);
END //
DELIMITER ;
