DELIMITER //
-- The freight cash and bank accounts kept in the local currency (the Currency screen's default), with their items.
CREATE PROCEDURE SelectFreightAssetsAccountLocal()
BEGIN
  SELECT ai.accountItemId, IF(ai.accountItemName = a.accountName, '', ai.accountItemName) accountItemName, ai.accountItemType, ai.accountItemBalance,
    a.accountid, a.accountName, a.accountType AccountType, a.accountBalance, a.accountcategoryid accountCategoryid
  FROM accounts a INNER JOIN accountitems ai ON ai.accountid = a.accountid
  WHERE (a.subaccountType = 'Freight' OR a.accountName LIKE '%Freight%' OR a.accountName LIKE '%Sterling%') AND a.accountType LIKE '%Assets%'
    AND a.CurrencyID = (SELECT currencyid FROM currency LIMIT 1)
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
