DELIMITER //
CREATE PROCEDURE SelectInvoiceCurrency(IN pInvoiceId INT)
BEGIN
  SELECT IFNULL(fc.freightcurrency, '') Currencyname, IFNULL(fc.currencysymbol, '') Currencysymbol, IFNULL(fc.CurrencyUnit, '') CurrencyUnit,
    IFNULL(fc.CurrencyUnitMultiple, '') CurrencyUnitMultiple, IFNULL(fc.freightcurrency, '') freightcurrency
  FROM clientinvoices ci LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE ci.clientinvoiceid = pInvoiceId;
END //
DELIMITER ;
