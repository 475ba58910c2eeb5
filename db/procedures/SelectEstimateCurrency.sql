DELIMITER //
CREATE PROCEDURE SelectEstimateCurrency(IN pEstimateid INT)
BEGIN
  SELECT IFNULL(fc.freightcurrency, '') currencyname, IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(fc.CurrencyUnit, '') CurrencyUnit,
    IFNULL(fc.CurrencyUnitMultiple, '') CurrencyMultiUnit
  FROM estimates e LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = e.freightcurrencyid
  WHERE e.estimateid = pEstimateid;
END //
DELIMITER ;
