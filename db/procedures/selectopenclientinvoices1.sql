DELIMITER //
CREATE PROCEDURE selectopenclientinvoices1(IN pclientid INT)
BEGIN
  SELECT ci.clientinvoiceid invoiceId, ci.invoiceamount, ci.houseid norrarixid, IFNULL(n.HouseBillOfLading, '') housebilloflading, ci.clientid, ci.userid,
    ci.invoicenumber, ci.invoicedate, ci.invoicenotes, 'UNPAID' invoicestatus, ci.totalamountpaid,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue, ci.WHT WithholdingTax, ci.freightcurrencyid CurrencyId,
    IFNULL(fc.freightcurrency, '') freightcurrency, ci.currencyrate TransExchangeRate, IFNULL(fc.currencysymbol, '') CurrencySymbol, ci.discountamount,
    IFNULL((SELECT SUM(cr.credit) FROM clientcredits cr WHERE cr.clientid = ci.clientid AND cr.houseid = ci.houseid), 0) credit,
    ci.discountamount InvoiceDiscount
  FROM clientinvoices ci
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE ci.clientid = pclientid AND ci.invoiceamount > 0 AND ci.invoiceamount - ci.discountamount - ci.totalamountpaid > 0
  ORDER BY ci.invoicedate, ci.clientinvoiceid;
END //
DELIMITER ;
