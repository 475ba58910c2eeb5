DELIMITER //
CREATE PROCEDURE SelectAcountNameAndCurrency(IN pAccId INT)
BEGIN
  SELECT IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(ai.accountItemName, a.accountName) AccountName
  FROM accounts a
    LEFT JOIN accountitems ai ON ai.accountid = a.accountid AND ai.accountItemId = pAccId
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = a.CurrencyID
  WHERE ai.accountItemId = pAccId OR a.accountid = pAccId
  ORDER BY ai.accountItemId DESC
  LIMIT 1;
END //
DELIMITER ;
