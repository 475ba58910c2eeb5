DELIMITER //
CREATE PROCEDURE selectHouseClientInvoices(IN phouseId INT)
BEGIN
  SELECT ci.clientinvoiceid invoiceId, ci.invoicenumber, ci.invoicedate, ci.invoicenotes, ci.invoiceamount, ci.totalamountpaid, ci.discountamount,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue, IF(ci.totalamountpaid >= ci.invoiceamount - ci.discountamount, 'PAID', 'UNPAID') invoicestatus,
    ci.WHT WithholdingTax, ci.userid, ci.clientid, ci.houseid norrarixid, IFNULL(n.HouseBillOfLading, '') housebilloflading, ci.freightcurrencyid CurrencyId,
    IFNULL(fc.freightcurrency, '') freightcurrency, IFNULL(fc.currencysymbol, '') CurrencySymbol
  FROM clientinvoices ci
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE ci.houseid = phouseId
  ORDER BY ci.invoicedate;
END //
DELIMITER ;
