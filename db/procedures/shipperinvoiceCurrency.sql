DELIMITER //
-- The currency a shipper invoice was billed in, with its rate to the local amounts stored.
CREATE PROCEDURE shipperinvoiceCurrency(IN pinvoiceid INT)
BEGIN
  SELECT fc.freightcurrency, fc.currencysymbol, IF(si.CurrencyRate = 0, 1, si.CurrencyRate) currencyrate, si.invoicenumber, si.invoicedate
  FROM shipperinvoices si INNER JOIN freightcurrencies fc ON fc.freightcurrencyid = si.CurrencyId
  WHERE si.shipperinvoiceid = pinvoiceid;
END //
DELIMITER ;
