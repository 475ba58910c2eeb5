DELIMITER //
CREATE PROCEDURE selectexpensesList(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT o.otherexpensesid, o.expenseamount, o.expensedate, IFNULL(d.expensesdescription, '') expensedescription, o.expensedetails, o.expenseuserid
  FROM otherexpenses o LEFT JOIN pettycashexpensesdescriptions d ON d.expensesdescriptionId = o.descriptionid
  WHERE DATE(o.expensedate) BETWEEN pdatefrom AND pdateto
  ORDER BY o.expensedate;
END //
DELIMITER ;
