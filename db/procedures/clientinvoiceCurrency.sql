DELIMITER //
CREATE PROCEDURE clientinvoiceCurrency(IN pinvoiceid INT)
BEGIN
  SELECT IFNULL(fc.freightcurrency, '') freightcurrency, IFNULL(fc.currencysymbol, '') currencysymbol, ci.currencyrate, ci.invoicenumber, ci.invoicedate
  FROM clientinvoices ci LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE ci.clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
