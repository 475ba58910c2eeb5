DELIMITER //
-- A client's invoices in a currency raised by the date picked that are not paid in full (as selectopenclientinvoices1).
CREATE PROCEDURE selectopenclientinvoicesByDate(IN pclientid INT, IN pDate DATETIME, IN pCurrencyId INT)
BEGIN
  SELECT ci.clientinvoiceid invoiceId, ci.invoiceamount, ci.houseid norrarixid, IFNULL(n.HouseBillOfLading, '') housebilloflading, ci.clientid, ci.userid,
    ci.invoicenumber, ci.invoicedate, ci.invoicenotes, 'UNPAID' invoicestatus, ci.totalamountpaid,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue, ci.WHT WithholdingTax, ci.freightcurrencyid CurrencyId,
    IFNULL(fc.freightcurrency, '') freightcurrency, ci.currencyrate TransExchangeRate, IFNULL(fc.currencysymbol, '') CurrencySymbol, ci.discountamount
  FROM clientinvoices ci
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE ci.clientid = pclientid AND ci.freightcurrencyid = pCurrencyId AND DATE(ci.invoicedate) <= DATE(pDate)
    AND ci.invoiceamount > 0 AND ci.invoiceamount - ci.discountamount - ci.totalamountpaid > 0
  ORDER BY ci.invoicedate, ci.clientinvoiceid;
END //
DELIMITER ;
