DELIMITER //
-- The currencies in use: those that accounts of the chart are kept in.
CREATE PROCEDURE selectfreightCurrencies()
BEGIN
  SELECT fc.freightcurrencyid, fc.freightcurrency, fc.exchangerate, fc.currencysymbol
  FROM freightcurrencies fc
  WHERE fc.freightcurrencyid IN (SELECT CurrencyID FROM accounts)
  ORDER BY fc.freightcurrencyid;
END //
DELIMITER ;
