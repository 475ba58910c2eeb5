DELIMITER //
CREATE PROCEDURE InvoicebyClientCurrencyWarehouse(IN pinvoiceid INT)
BEGIN
  SELECT IFNULL(c.clientname, '') clientname, ci.invoicedate, ci.invoicenumber, ci.currencyrate, IFNULL(fc.currencysymbol, '') currencysymbol,
    IFNULL(fc.freightcurrency, '') freightcurrency, IFNULL(n.HouseBillOfLading, '') HouseBillOfLading, ci.totaltax,
    IF(ci.totalamountpaid >= ci.invoiceamount - ci.discountamount, 'PAID', 'UNPAID') invoicestatus, ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue,
    ci.totalamountpaid, ci.invoiceamount, IFNULL(c.clientemail, '') clientemail, IFNULL(c.clientphone, '') clientphone, IFNULL(c.clientcountry, '') clientcountry,
    IFNULL(c.clientcity, '') clientcity, IFNULL(c.clientaddress, '') clientaddress
  FROM clientinvoices ci
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE ci.clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
