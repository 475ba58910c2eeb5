DELIMITER //
CREATE PROCEDURE SelectExpensesAccount()
BEGIN
  SELECT ai.accountItemId, ai.accountItemName, ai.accountItemType, ai.accountItemBalance, a.accountid, a.accountName, a.accountType AccountType, a.accountBalance,
    a.accountcategoryid accountCategoryid
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
  WHERE a.accountType = 'Expense'
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
