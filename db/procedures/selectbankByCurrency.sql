DELIMITER //
CREATE PROCEDURE selectbankByCurrency(IN pCurrencyid INT)
BEGIN
  SELECT b.bankid, b.bankname, b.accounttype, b.AccountBalance, b.AccountItemID accountItemID, IFNULL(ai.accountItemName, '') AccountItemName,
    b.AccountID, IFNULL(a.accountName, '') AccountName, b.AccountNo, b.CurrencyID,
    IFNULL(fc.exchangerate, 1) exchangerate, IFNULL(fc.currencysymbol, '') currencySymbol, b.Branch, b.SwiftCode, b.ShowOnInvoice, b.BusinessName, b.BankCountry
  FROM banks b
    LEFT JOIN accountitems ai ON ai.accountItemId = b.AccountItemID
    LEFT JOIN accounts a ON a.accountid = b.AccountID
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyID
  WHERE b.CurrencyID = pCurrencyid
  ORDER BY b.bankname;
END //
DELIMITER ;
