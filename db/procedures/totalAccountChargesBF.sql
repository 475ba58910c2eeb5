DELIMITER //
-- What the books hold on the account item a charge posts to before the period (brought forward): its debits and credits.
CREATE PROCEDURE totalAccountChargesBF(IN pdatefrom DATE, IN pdateto DATE, IN pChargeID INT, IN pCurrencyId INT)
BEGIN
  SELECT IFNULL(SUM(l.Dr), 0) Dr, IFNULL(SUM(l.Cr), 0) Cr
  FROM vwtransactionlines l
  WHERE l.accountItemId = (SELECT accountItemID FROM charges WHERE chargeid = pChargeID) AND l.accountItemId <> 0 AND DATE(l.transDate) < pdatefrom AND (IFNULL(pCurrencyId, 0) = 0 OR l.CurrencyId = pCurrencyId);
END //
DELIMITER ;
