DELIMITER //
-- The banks kept under a savings account item of the currency: the bank list of a payment or deposit once the user
-- picks an item named "Savings Account" (bank.selectSavingsbank passes pType 'Saving' and pCurrencyId). The Banks
-- screen keeps a bank under the Checking or Savings Account item picked there and stores only General or Freight as
-- its account type, so pType is matched against the name of the bank's account item.
CREATE PROCEDURE selectSavingsbank(IN pType VARCHAR(50), IN pCurrencyId INT)
BEGIN
  SELECT b.bankid, b.bankname, b.accounttype, b.AccountBalance, b.AccountItemID accountItemId, b.CurrencyID,
    IFNULL(fc.exchangerate, 1) ExchangeRate, IFNULL(fc.currencysymbol, '') CurrencySymbol
  FROM banks b INNER JOIN accountitems ai ON ai.accountItemId = b.AccountItemID
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyID
  WHERE ai.accountItemName LIKE CONCAT(pType, '%') AND b.CurrencyID = pCurrencyId
  ORDER BY b.bankname;
END //
DELIMITER ;
