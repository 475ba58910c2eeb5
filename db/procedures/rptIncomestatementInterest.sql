DELIMITER //
-- The interest earned in the period: what the books credited to income items named as interest.
CREATE PROCEDURE rptIncomestatementInterest(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(SUM(l.Cr - l.Dr), 0) amount FROM vwtransactionlines l INNER JOIN accountitems ai ON ai.accountItemId = l.accountItemId
  WHERE ai.accountItemName LIKE '%interest%' AND DATE(l.transDate) BETWEEN pdatefrom AND pdateto;
END //
DELIMITER ;
