DELIMITER //
CREATE PROCEDURE freightreceiptdetails(IN ppaymentid INT)
BEGIN
  SELECT fi.invoicenumber, IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress, p.paymentmode, IFNULL(c.clientphone, '') clientphone,
    fi.invoiceamount, fi.totalamountpaid, fi.invoiceamount - fi.totalamountpaid balance, IFNULL(c.clientcity, '') clientcity, p.amountpaid, p.chequeNumber number,
    p.receiptnumber, IFNULL(fc.currencysymbol, '') currencysymbol, p.datepaid Datepaid, IFNULL(om.BookingNumber, '') BookingNumber, fi.exchangeRate
  FROM freightpayments p INNER JOIN freightinvoices fi ON fi.freightinvoiceid = p.invoiceid
    LEFT JOIN clients c ON c.ClientId = fi.clientid
    LEFT JOIN norrarix n ON n.norrarixid = fi.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = fi.freightcurrencyid
  WHERE p.paymentid = ppaymentid;
END //
DELIMITER ;
