DELIMITER //
-- What customers still owe on their invoices by age, as invoiceAgeAnalysis gives it, one row a house BL (the invoice's
-- house; its own number where it has none).
CREATE PROCEDURE invoiceAgeAnalysisByBL()
BEGIN
  SELECT ci.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientphone, '') clientphone, ci.freightcurrencyid currencyid,
    IFNULL(fc.currencysymbol, '') currencysymbol, IFNULL(n.HouseBillOfLading, ci.invoicenumber) HouseBillOfLading,
    SUM(IF(DATEDIFF(CURDATE(), ci.invoicedate) <= 7, ci.invoiceamount - ci.discountamount - ci.totalamountpaid, 0)) week1,
    SUM(IF(DATEDIFF(CURDATE(), ci.invoicedate) BETWEEN 8 AND 30, ci.invoiceamount - ci.discountamount - ci.totalamountpaid, 0)) a8To30Days,
    SUM(IF(DATEDIFF(CURDATE(), ci.invoicedate) BETWEEN 31 AND 60, ci.invoiceamount - ci.discountamount - ci.totalamountpaid, 0)) a31To60Days,
    SUM(IF(DATEDIFF(CURDATE(), ci.invoicedate) BETWEEN 61 AND 90, ci.invoiceamount - ci.discountamount - ci.totalamountpaid, 0)) a61To90Days,
    SUM(IF(DATEDIFF(CURDATE(), ci.invoicedate) > 90, ci.invoiceamount - ci.discountamount - ci.totalamountpaid, 0)) Over90Days,
    SUM(ci.invoiceamount - ci.discountamount - ci.totalamountpaid) total
  FROM clientinvoices ci
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid AND ci.houseid <> 0
  WHERE ci.invoiceamount - ci.discountamount - ci.totalamountpaid > 0
  GROUP BY ci.clientid, c.clientname, c.clientphone, ci.freightcurrencyid, fc.currencysymbol, 6
  ORDER BY c.clientname, 6;
END //
DELIMITER ;
