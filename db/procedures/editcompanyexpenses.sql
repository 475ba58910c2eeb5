DELIMITER //
-- Edits an expense (UICompanyExpenses): its charge, amount, date, recipient and description; its entry in the books
-- (EXP-<id>) is taken back and posted again with the new values (rule in postTransaction).
CREATE PROCEDURE editcompanyexpenses(IN pexpensestransid INT, IN pdescriptionid INT, IN pexpenseamount DECIMAL(16,2), IN pexpenseuserid INT,
  IN pexpensedate DATETIME, IN precipientid INT, IN poldamount DECIMAL(16,2), IN ptransNumber VARCHAR(50), IN pDescribeExpense VARCHAR(500))
BEGIN
  UPDATE expensestransactions x LEFT JOIN charges c ON c.chargeid = pdescriptionid AND pdescriptionid <> 0
  SET x.chargeid = IFNULL(c.chargeid, x.chargeid), x.DrAccountID = IFNULL(c.accountID, x.DrAccountID), x.DrAccountItemID = IFNULL(c.accountItemID, x.DrAccountItemID),
    x.expenseamount = pexpenseamount, x.expenseuserid = pexpenseuserid, x.expensedate = pexpensedate, x.recipientid = IFNULL(precipientid, x.recipientid),
    x.DescribeExpense = IFNULL(pDescribeExpense, x.DescribeExpense)
  WHERE x.expensestransid = pexpensestransid;
  CALL unpostTransactions(CONCAT('EXP-', pexpensestransid));
  CALL postTransaction(CONCAT('EXP-', pexpensestransid), pexpenseamount, pexpensedate,
    (SELECT CONCAT('EXPENSE ', IFNULL(c.chargename, ''), ' ', x.DescribeExpense) FROM expensestransactions x LEFT JOIN charges c ON c.chargeid = x.chargeid WHERE x.expensestransid = pexpensestransid),
    (SELECT DrAccountID FROM expensestransactions WHERE expensestransid = pexpensestransid), (SELECT DrAccountItemID FROM expensestransactions WHERE expensestransid = pexpensestransid), 0,
    (SELECT CrAccountID FROM expensestransactions WHERE expensestransid = pexpensestransid), (SELECT CrAccountItemID FROM expensestransactions WHERE expensestransid = pexpensestransid),
    (SELECT BankID FROM expensestransactions WHERE expensestransid = pexpensestransid), (SELECT CurrencyId FROM expensestransactions WHERE expensestransid = pexpensestransid),
    pexpenseuserid, (SELECT chequenumber FROM expensestransactions WHERE expensestransid = pexpensestransid));
END //
DELIMITER ;
