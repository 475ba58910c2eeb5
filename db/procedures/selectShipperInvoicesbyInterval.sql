DELIMITER //
CREATE PROCEDURE selectShipperInvoicesbyInterval(IN pdate1 DATE, IN pdate2 DATE)
BEGIN
  SELECT si.shipperinvoiceid invoiceid, si.invoiceamount, si.oceanmasterid, IFNULL(om.BillOfLading, '') billoflading, si.shipperid shippingagentid,
    IFNULL(sa.shippingagentname, '') shippingagentname, si.invoicenumber, si.invoicedate, si.invoicenotes notes,
    IF(si.totalamountpaid >= si.invoiceamount AND si.invoiceamount > 0, 'PAID', IF(si.totalamountpaid > 0, 'PART PAYMENT', 'UNPAID')) invoicestatus,
    si.totalamountpaid, si.invoiceamount - si.totalamountpaid amountdue, si.supplementary,
    IF(si.CurrencyRate = 0, 1, si.CurrencyRate) currencyrate, IFNULL(fc.currencysymbol, '') Currencysymbol
  FROM shipperinvoices si
    LEFT JOIN oceanmasters om ON om.oceanmasterid = si.oceanmasterid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = si.shipperid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = si.CurrencyId
  WHERE DATE(si.invoicedate) BETWEEN pdate1 AND pdate2
  ORDER BY si.invoicedate, si.invoicenumber;
END //
DELIMITER ;
