DELIMITER //
CREATE PROCEDURE SelectEquityCurrentAssetsAccount(IN pCurrencyId INT)
BEGIN
  SELECT ai.accountItemId, ai.accountItemName, ai.accountItemType, ai.accountItemBalance, a.accountid, a.accountName, a.accountType AccountType, a.accountBalance,
    a.accountcategoryid accountCategoryid
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
  WHERE a.CurrencyID = pCurrencyId AND ((a.accountName = 'Current Assets' OR a.accountcategoryid IN (SELECT accountcategoryid FROM acc_accountcategories WHERE accountCategoryName = 'Current Assets')) OR a.accountType = 'Equity')
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
