DELIMITER //
-- The default currency set on the Currency screen (editcurrency keeps its id in the currency table).
CREATE PROCEDURE selectLocalCurrency()
BEGIN
  SELECT fc.freightcurrencyid, fc.freightcurrency, fc.exchangerate, fc.currencysymbol, fc.freightcurrencystamp, fc.freightcurrency Currencyname,
    fc.currencysymbol Currencysymbol, fc.CurrencyUnit, fc.CurrencyUnitMultiple
  FROM freightcurrencies fc
  WHERE fc.freightcurrencyid = (SELECT currencyid FROM currency LIMIT 1);
END //
DELIMITER ;
