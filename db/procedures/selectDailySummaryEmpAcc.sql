DELIMITER //
-- Daily Floats: the petty cash paid out in the period to staff on the company's own account (no customer, no truck),
-- totalled by staff member and kind of expense.
CREATE PROCEDURE selectDailySummaryEmpAcc(IN pdate DATE, IN pdate1 DATE)
BEGIN
  SELECT IFNULL(ch.chargename, IFNULL(d.expensesdescription, '')) expensesdescription, SUM(t.expenseamount) amount,
    IFNULL(CONCAT_WS(' ', e.employeename, e.employeelastname), '') employeename
  FROM pettycashtransactions t
    LEFT JOIN charges ch ON ch.chargeid = t.descriptionid
    LEFT JOIN pettycashexpensesdescriptions d ON d.expensesdescriptionId = t.descriptionid
    LEFT JOIN employees e ON e.employeeid = t.recipientid
  WHERE DATE(t.expensedate) BETWEEN pdate AND pdate1 AND t.customerid = 0 AND t.carnumber = ''
  GROUP BY 3, 1
  ORDER BY 3, 1;
END //
DELIMITER ;
