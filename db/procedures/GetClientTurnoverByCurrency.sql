DELIMITER //
-- Customer Turnover: what each customer was invoiced in the period, one row a customer and currency (the yearly form is
-- GetYearlyTurnoverByClient).
CREATE PROCEDURE GetClientTurnoverByCurrency(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT IFNULL(c.clientname, '') ClientName, ci.freightcurrencyid CurrencyId, IFNULL(fc.currencysymbol, '') currencysymbol, SUM(ci.invoiceamount) Turnover
  FROM clientinvoices ci
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE DATE(ci.invoicedate) BETWEEN pDateFrom AND pDateTo
  GROUP BY ci.clientid, c.clientname, ci.freightcurrencyid, fc.currencysymbol
  ORDER BY fc.currencysymbol, Turnover DESC, c.clientname;
END //
DELIMITER ;
