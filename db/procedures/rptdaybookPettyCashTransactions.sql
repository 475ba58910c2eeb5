DELIMITER //
CREATE PROCEDURE rptdaybookPettyCashTransactions(IN pdate DATE)
BEGIN
  SELECT t.transactionid pettycashtransid, t.expensedate, IFNULL(d.expensesdescription, '') expensesdescription, t.transtype, t.expenseamount expenseAmount
  FROM pettycashtransactions t LEFT JOIN pettycashexpensesdescriptions d ON d.expensesdescriptionId = t.descriptionid
  WHERE DATE(t.expensedate) = pdate
  ORDER BY t.expensedate;
END //
DELIMITER ;
