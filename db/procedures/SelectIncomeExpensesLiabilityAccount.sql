DELIMITER //
CREATE PROCEDURE SelectIncomeExpensesLiabilityAccount(IN pCurrencyId INT)
BEGIN
  SELECT ai.accountItemId, ai.accountItemName, ai.accountItemType, ai.accountItemBalance, a.accountid, a.accountName, a.accountType AccountType, a.accountBalance,
    a.accountcategoryid accountCategoryid
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
  WHERE a.CurrencyID = pCurrencyId AND a.accountType IN ('Income', 'Expense', 'Liability', 'Accounts Payable')
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
