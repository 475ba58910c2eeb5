DELIMITER //
CREATE PROCEDURE GetYearlyTurnoverByClient(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT IFNULL(c.clientname, '') ClientName, ci.freightcurrencyid CurrencyId, IFNULL(fc.currencysymbol, '') currencysymbol, SUM(ci.invoiceamount) Turnover,
    YEAR(ci.invoicedate) TurnoverYear
  FROM clientinvoices ci
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE DATE(ci.invoicedate) BETWEEN pDateFrom AND pDateTo
  GROUP BY ci.clientid, c.clientname, ci.freightcurrencyid, fc.currencysymbol, YEAR(ci.invoicedate)
  ORDER BY TurnoverYear, c.clientname;
END //
DELIMITER ;
