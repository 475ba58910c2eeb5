DELIMITER //
-- The banks kept under one bank account item (Checking Account) of one account and currency: the bank list of a
-- payment or deposit once the user picks that item (bank.selectCheckingbank passes pAccountId, pAccountItemId,
-- pCurrencyId). bank.selectSavingsbank passes pType and pCurrencyId instead; that set cannot be served by the same
-- procedure (MySql.Data needs every declared parameter). The screens take that path only for an item named exactly
-- "Savings Account", which the seeded chart (acc_subaccountcategories) does not hold.
CREATE PROCEDURE selectbankType(IN pAccountId INT, IN pAccountItemId INT, IN pCurrencyId INT)
BEGIN
  SELECT b.bankid, b.bankname, b.accounttype, b.AccountBalance, b.AccountItemID accountItemId, b.CurrencyID,
    IFNULL(fc.exchangerate, 1) ExchangeRate, IFNULL(fc.currencysymbol, '') CurrencySymbol
  FROM banks b LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyID
  WHERE b.AccountID = pAccountId AND b.AccountItemID = pAccountItemId AND b.CurrencyID = pCurrencyId
  ORDER BY b.bankname;
END //
DELIMITER ;
