DELIMITER //
-- The freight cash and bank accounts (sub-account type Freight, or Freight in the name) kept in the currency given, with
-- their items; an item that only bears its account's name is given no name of its own, as the screens then take the
-- account's.
CREATE PROCEDURE SelectFreightAssetsAccount(IN pcurrency VARCHAR(10))
BEGIN
  SELECT ai.accountItemId, IF(ai.accountItemName = a.accountName, '', ai.accountItemName) accountItemName, ai.accountItemType, ai.accountItemBalance,
    a.accountid, a.accountName, a.accountType AccountType, a.accountBalance, a.accountcategoryid accountCategoryid
  FROM accounts a
    INNER JOIN accountitems ai ON ai.accountid = a.accountid
    INNER JOIN freightcurrencies fc ON fc.freightcurrencyid = a.CurrencyID
  WHERE (a.subaccountType = 'Freight' OR a.accountName LIKE '%Freight%' OR a.accountName LIKE '%Sterling%') AND a.accountType LIKE '%Assets%'
    AND fc.currencysymbol = pcurrency
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
