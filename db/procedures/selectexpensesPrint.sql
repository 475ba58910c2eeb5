DELIMITER //
CREATE PROCEDURE selectexpensesPrint(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT o.otherexpensesid OtherExpesesId, IFNULL(d.expensesdescription, '') ExpenseDescription, o.expenseamount ExpenseAmount, o.expensedate ExpenseDate,
    IFNULL(u.username, '') username, o.expensestamp, o.expensedetails, IFNULL(u.fullname, '') fullname
  FROM otherexpenses o
    LEFT JOIN pettycashexpensesdescriptions d ON d.expensesdescriptionId = o.descriptionid
    LEFT JOIN users u ON u.userid = o.expenseuserid
  WHERE DATE(o.expensedate) BETWEEN pdatefrom AND pdateto
  ORDER BY o.expensedate;
END //
DELIMITER ;
