DELIMITER //
CREATE PROCEDURE selectOnlyExpenseCharges()
BEGIN
  SELECT c.chargeid, c.chargename, c.chargetype, c.taxable, c.rate, c.freightcurrencyid currencyid, IFNULL(fc.exchangerate, 1) exchangeRate,
    IFNULL(fc.currencysymbol, '') currencysymbol, c.TaxtableID, c.accountItemID, IFNULL(ai.accountItemName, '') accountItemName,
    c.accountID, IFNULL(a.accountName, '') accountname, IFNULL(a.accountType, '') accounttype, c.Billable
  FROM charges c
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = c.freightcurrencyid
    LEFT JOIN accountitems ai ON ai.accountItemId = c.accountItemID
    LEFT JOIN accounts a ON a.accountid = c.accountID
  WHERE a.accountType = 'Expense' AND c.InActive = 0
  ORDER BY c.chargename;
END //
DELIMITER ;
