DELIMITER //
-- The bank charges of the period: what the books posted to account items named as bank charges.
CREATE PROCEDURE rptIncomestatementBankCharges(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(SUM(l.Dr - l.Cr), 0) amount FROM vwtransactionlines l INNER JOIN accountitems ai ON ai.accountItemId = l.accountItemId
  WHERE ai.accountItemName LIKE '%bank charge%' AND DATE(l.transDate) BETWEEN pdatefrom AND pdateto;
END //
DELIMITER ;
