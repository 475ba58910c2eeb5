DELIMITER //
-- The freight cash and bank accounts of every currency, with their items.
CREATE PROCEDURE SelectFreightCashAssets()
BEGIN
  SELECT ai.accountItemId, IF(ai.accountItemName = a.accountName, '', ai.accountItemName) accountItemName, ai.accountItemType, ai.accountItemBalance,
    a.accountid, a.accountName, a.accountType AccountType, a.accountBalance, a.accountcategoryid accountCategoryid
  FROM accounts a INNER JOIN accountitems ai ON ai.accountid = a.accountid
  WHERE (a.subaccountType = 'Freight' OR a.accountName LIKE '%Freight%' OR a.accountName LIKE '%Sterling%') AND a.accountType LIKE '%Assets%'
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
