DELIMITER //
CREATE PROCEDURE selectFixedAssetsAccount(IN pCurrencyId INT)
BEGIN
  SELECT ai.accountItemId, ai.accountItemName, ai.accountItemType, ai.accountItemBalance, a.accountid, a.accountName, a.accountType AccountType, a.accountBalance,
    a.accountcategoryid accountCategoryid
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
  WHERE a.CurrencyID = pCurrencyId AND (a.accountType = 'Fixed Assets' OR a.subaccountType = 'Fixed Assets' OR a.accountName = 'Fixed Assets'
    OR (a.accountcategoryid IN (SELECT accountcategoryid FROM acc_accountcategories WHERE accountCategoryName = 'Fixed Assets') AND a.accountName NOT LIKE '%Depreciation%'))
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
