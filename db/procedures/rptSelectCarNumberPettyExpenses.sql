DELIMITER //
-- Petty cash payments of the period for vehicles, totalled by vehicle, what they were for and driver.
CREATE PROCEDURE rptSelectCarNumberPettyExpenses(IN pdate1 DATE, IN pdate2 DATE)
BEGIN
  SELECT p.carnumber carNumber, IFNULL(c.chargename, '') ExpensesDescription, SUM(p.expenseamount) ExpenseAmount, MAX(p.Description) Description, p.Driver employeeName
  FROM pettycashtransactions p LEFT JOIN charges c ON c.chargeid = p.descriptionid
  WHERE DATE(p.expensedate) BETWEEN pdate1 AND pdate2 AND p.carnumber <> ''
  GROUP BY p.carnumber, c.chargename, p.Driver ORDER BY carNumber, ExpensesDescription;
END //
DELIMITER ;
