DELIMITER //
CREATE PROCEDURE SelectAccountsByCurrency(IN pCurrencyId INT)
BEGIN
  SELECT a.accountid, a.accountName, a.accountType, a.accountBalance, a.accountcategoryid accountCategoryid, a.CurrencyID CurrencyId,
    IFNULL(fc.currencysymbol, '') currencysymbol, a.AccountNumber, a.AccountDescription, a.subaccountType SubAccountType
  FROM accounts a LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = a.CurrencyID
  WHERE a.CurrencyID = pCurrencyId
  ORDER BY a.accountType, a.accountName;
END //
DELIMITER ;
