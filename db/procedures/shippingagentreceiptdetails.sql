DELIMITER //
CREATE PROCEDURE shippingagentreceiptdetails(IN ppaymentid INT)
BEGIN
  SELECT si.invoicenumber, IFNULL(sa.shippingagentname, '') shippingagentname, IFNULL(sa.shippingagentaddress, '') shippingagentaddress, sp.paymentmode,
    IFNULL(sa.shippingagentphone, '') shippingagentphone, si.invoiceamount, si.totalamountpaid, si.invoiceamount - si.totalamountpaid balance,
    IFNULL(sa.shippingagentcity, '') shippingagentcity, sp.amountpaid, sp.receiptnumber, IFNULL(om.BillOfLading, '') billoflading, sp.notes,
    IFNULL(u.fullname, '') payfullname, IFNULL(fc.freightcurrency, '') freightcurrency, IFNULL(fc.currencysymbol, '') currencysymbol,
    IF(si.CurrencyRate = 0, 1, si.CurrencyRate) currencyrate
  FROM shipperpayments sp INNER JOIN shipperinvoices si ON si.shipperinvoiceid = sp.invoiceid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = si.shipperid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = si.oceanmasterid
    LEFT JOIN users u ON u.userid = sp.userid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = si.CurrencyId
  WHERE sp.paymentid = ppaymentid;
END //
DELIMITER ;
