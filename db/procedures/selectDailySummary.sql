DELIMITER //
-- Daily Floats: the petty cash paid out in the period (Petty Cash screen), one row a kind of expense with its total.
CREATE PROCEDURE selectDailySummary(IN pdate DATE, IN pdate1 DATE)
BEGIN
  SELECT IFNULL(ch.chargename, IFNULL(d.expensesdescription, '')) expensesdescription, SUM(t.expenseamount) amount
  FROM pettycashtransactions t
    LEFT JOIN charges ch ON ch.chargeid = t.descriptionid
    LEFT JOIN pettycashexpensesdescriptions d ON d.expensesdescriptionId = t.descriptionid
  WHERE DATE(t.expensedate) BETWEEN pdate AND pdate1
  GROUP BY 1
  ORDER BY 1;
END //
DELIMITER ;
