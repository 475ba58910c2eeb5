DELIMITER //
-- The petty cash spent in the period by month and expense description.
CREATE PROCEDURE selectExpensesByMonthSummary(IN pdate DATE, IN pdate1 DATE)
BEGIN
  SELECT CAST(YEAR(t.expensedate) AS CHAR) expYear, MONTHNAME(t.expensedate) expMonth,
    IFNULL(pd.expensesdescription, IF(t.Description = '', 'PETTY CASH', t.Description)) expensesdescription, SUM(t.expenseamount) amount
  FROM pettycashtransactions t LEFT JOIN pettycashexpensesdescriptions pd ON pd.expensesdescriptionId = t.descriptionid
  WHERE DATE(t.expensedate) BETWEEN pdate AND pdate1
  GROUP BY YEAR(t.expensedate), MONTH(t.expensedate), MONTHNAME(t.expensedate), expensesdescription ORDER BY YEAR(t.expensedate), MONTH(t.expensedate), expensesdescription;
END //
DELIMITER ;
