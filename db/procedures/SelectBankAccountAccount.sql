DELIMITER //
CREATE PROCEDURE SelectBankAccountAccount(IN pCurrencyId INT)
BEGIN
  -- The bank ledger items: the checking and savings account items of the accounts kept in the currency.
  SELECT ai.accountItemId, ai.accountItemName, ai.accountItemType, ai.accountItemBalance,
    a.accountid, a.accountName, a.accountType AccountType, a.accountBalance, a.accountcategoryid accountCategoryid
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
  WHERE a.CurrencyID = pCurrencyId AND ai.accountItemName IN ('Checking Account', 'Savings Account')
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
