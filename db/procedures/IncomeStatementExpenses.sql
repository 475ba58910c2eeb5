DELIMITER //
-- The expense accounts over all the books (the dated form is IncomeStatementExpensesByDate).
CREATE PROCEDURE IncomeStatementExpenses()
BEGIN
  SELECT a.accountType AccType, a.accountName AccName, IFNULL(ai.accountItemName, '') accItemName, SUM(l.Dr) Dr, SUM(l.Cr) Cr, SUM(l.Dr) - SUM(l.Cr) NetBalance,
    a.accountType AccountType, IFNULL(ai.accountItemName, a.accountName) AccItem
  FROM vwtransactionlines l
    INNER JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
  WHERE a.accountType = 'Expense'
  GROUP BY a.accountType, a.accountName, ai.accountItemName
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
