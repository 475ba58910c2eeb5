DELIMITER //
-- The banks kept under one bank account item (Checking Account) of one account and currency: the bank list of a
-- payment or deposit once the user picks that item (bank.selectCheckingbank passes pAccountId, pAccountItemId,
-- pCurrencyId). The savings banks come from selectSavingsbank.
CREATE PROCEDURE selectbankType(IN pAccountId INT, IN pAccountItemId INT, IN pCurrencyId INT)
BEGIN
  SELECT b.bankid, b.bankname, b.accounttype, b.AccountBalance, b.AccountItemID accountItemId, b.CurrencyID,
    IFNULL(fc.exchangerate, 1) ExchangeRate, IFNULL(fc.currencysymbol, '') CurrencySymbol
  FROM banks b LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyID
  WHERE b.AccountID = pAccountId AND b.AccountItemID = pAccountItemId AND b.CurrencyID = pCurrencyId
  ORDER BY b.bankname;
END //
DELIMITER ;
