DELIMITER //
-- The banks kept under a freight bank account.
CREATE PROCEDURE SelectFreightBank(IN pAccountID INT)
BEGIN
  SELECT b.bankid, b.bankname, b.accounttype, b.AccountBalance, b.AccountItemID accountItemId, b.AccountID, IFNULL(a.accountName, '') AccountName,
    IFNULL(a.accountType, '') AccType, b.CurrencyID freightcurrencyID, IFNULL(fc.exchangerate, 1) exchangeRate, IFNULL(fc.currencysymbol, '') CurrencySymbol
  FROM banks b
    LEFT JOIN accounts a ON a.accountid = b.AccountID
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyID
  WHERE b.AccountID = pAccountID
  ORDER BY b.bankname;
END //
DELIMITER ;
