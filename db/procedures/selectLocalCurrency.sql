DELIMITER //
CREATE PROCEDURE selectLocalCurrency()
BEGIN
  SELECT fc.freightcurrencyid, fc.freightcurrency, fc.exchangerate, fc.currencysymbol, fc.freightcurrencystamp, fc.freightcurrency Currencyname,
    fc.currencysymbol Currencysymbol, fc.CurrencyUnit, fc.CurrencyUnitMultiple
  FROM freightcurrencies fc
  WHERE fc.currencysymbol = (SELECT currencySymbol FROM currencysymbol ORDER BY currencysymbolid LIMIT 1);
END //
DELIMITER ;
