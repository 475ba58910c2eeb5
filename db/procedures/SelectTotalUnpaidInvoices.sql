DELIMITER //
CREATE PROCEDURE SelectTotalUnpaidInvoices()
BEGIN
  SELECT 'Client Invoices' Detail,
    SUM(IF(DATEDIFF(CURDATE(), ci.invoicedate) > 30, ci.invoiceamount - ci.discountamount - ci.totalamountpaid, 0)) AmtOverDue,
    SUM(IF(DATEDIFF(CURDATE(), ci.invoicedate) <= 30, ci.invoiceamount - ci.discountamount - ci.totalamountpaid, 0)) AmtNotDue,
    IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(fc.exchangerate, 1) ExchangeRate
  FROM clientinvoices ci LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE ci.invoiceamount - ci.discountamount - ci.totalamountpaid > 0
  GROUP BY fc.currencysymbol, fc.exchangerate;
END //
DELIMITER ;
