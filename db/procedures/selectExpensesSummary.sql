DELIMITER //
-- The petty cash spent in the period, by expense description.
CREATE PROCEDURE selectExpensesSummary(IN pdate DATE, IN pdate1 DATE)
BEGIN
  SELECT IFNULL(pd.expensesdescription, IF(t.Description = '', 'PETTY CASH', t.Description)) expensesdescription, SUM(t.expenseamount) amount
  FROM pettycashtransactions t LEFT JOIN pettycashexpensesdescriptions pd ON pd.expensesdescriptionId = t.descriptionid
  WHERE DATE(t.expensedate) BETWEEN pdate AND pdate1 GROUP BY expensesdescription ORDER BY expensesdescription;
END //
DELIMITER ;
