DELIMITER //
-- The income statement's petty cash expenses of the period, by expense description.
CREATE PROCEDURE rptIncomestatementPettyCashExp(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(pd.expensesdescription, IF(t.Description = '', 'PETTY CASH', t.Description)) chargename, SUM(t.expenseamount) amount
  FROM pettycashtransactions t LEFT JOIN pettycashexpensesdescriptions pd ON pd.expensesdescriptionId = t.descriptionid
  WHERE DATE(t.expensedate) BETWEEN pdatefrom AND pdateto
  GROUP BY chargename ORDER BY chargename;
END //
DELIMITER ;
