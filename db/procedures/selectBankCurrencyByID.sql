DELIMITER //
-- The heading of a bank statement: the bank, its account and currency.
CREATE PROCEDURE selectBankCurrencyByID(IN pBankID INT)
BEGIN
  SELECT IFNULL(fc.freightcurrency, '') Currencyname, IFNULL(fc.currencysymbol, '') Currencysymbol, IFNULL(a.accountName, '') accountName, b.AccountNo accountNo,
    IFNULL(ai.accountItemName, '') accountItemName, b.bankname bankName
  FROM banks b
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyID
    LEFT JOIN accounts a ON a.accountid = b.AccountID
    LEFT JOIN accountitems ai ON ai.accountItemId = b.AccountItemID
  WHERE b.bankid = pBankID;
END //
DELIMITER ;
