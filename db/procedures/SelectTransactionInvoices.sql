DELIMITER //
CREATE PROCEDURE SelectTransactionInvoices(IN pTransNo VARCHAR(50))
BEGIN
  SELECT ci.clientinvoiceid invoiceId, ci.invoicenumber, ci.invoicedate, ci.invoicenotes, ci.invoiceamount, ci.totalamountpaid, ci.discountamount,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue,
    IF(ci.totalamountpaid >= ci.invoiceamount - ci.discountamount, 'PAID', 'UNPAID') invoicestatus, p.WithholdingTax, ci.userid, ci.clientid,
    ci.houseid norrarixid, IFNULL(n.HouseBillOfLading, '') housebilloflading, ci.freightcurrencyid CurrencyId, IFNULL(fc.freightcurrency, '') CurrencyName,
    IFNULL(fc.currencysymbol, '') CurrencySymbol
  FROM clientpayments p
    INNER JOIN clientinvoices ci ON ci.clientinvoiceid = p.invoiceid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE p.receiptnumber = pTransNo
  ORDER BY ci.invoicedate;
END //
DELIMITER ;
