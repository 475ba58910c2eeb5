DELIMITER //
CREATE PROCEDURE selectaccounts()
BEGIN
  SELECT a.accountid, a.accountName, a.accountType, a.accountBalance, a.accountcategoryid accountCategoryid, a.CurrencyID CurrencyId,
    IFNULL(fc.currencysymbol, '') currencysymbol, a.AccountNumber, a.AccountDescription, a.subaccountType SubAccountType
  FROM accounts a LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = a.CurrencyID

  ORDER BY a.accountType, a.accountName;
END //
DELIMITER ;
