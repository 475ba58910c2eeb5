DELIMITER //
CREATE PROCEDURE SelectCurrentAssetsAccount(IN pCurrencyId INT)
BEGIN
  SELECT ai.accountItemId, ai.accountItemName, ai.accountItemType, ai.accountItemBalance, a.accountid, a.accountName, a.accountType AccountType, a.accountBalance,
    a.CurrencyID CurrencyId, IFNULL(fc.exchangerate, 1) exchangerate, IFNULL(fc.currencysymbol, '') currencysymbol
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = a.CurrencyID
  WHERE a.CurrencyID = pCurrencyId AND (a.accountName = 'Current Assets' OR a.accountcategoryid IN (SELECT accountcategoryid FROM acc_accountcategories WHERE accountCategoryName = 'Current Assets'))
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
