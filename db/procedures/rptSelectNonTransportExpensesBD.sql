DELIMITER //
-- Petty cash payments of the period with no vehicle, totalled by what they were for.
CREATE PROCEDURE rptSelectNonTransportExpensesBD(IN pdate1 DATE, IN pdate2 DATE)
BEGIN
  SELECT IFNULL(c.chargename, '') ExpensesDescription, SUM(p.expenseamount) ExpenseAmount
  FROM pettycashtransactions p LEFT JOIN charges c ON c.chargeid = p.descriptionid
  WHERE DATE(p.expensedate) BETWEEN pdate1 AND pdate2 AND p.carnumber = ''
  GROUP BY c.chargename ORDER BY ExpensesDescription;
END //
DELIMITER ;
