DELIMITER //
CREATE PROCEDURE selectClientInvoiceDetailsByPeriod(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT ci.invoicenumber, ci.invoicedate, IF(ci.totalamountpaid >= ci.invoiceamount - ci.discountamount, 'PAID', 'UNPAID') invoicestatus,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue, ci.totalamountpaid, ci.invoiceamount, IFNULL(c.clientnumber, '') clientnumber,
    IFNULL(c.clientname, '') clientname, IFNULL(om.ContainerNumber, '') containernumber, IFNULL(om.BillOfLading, '') BillofLading,
    d.DetailDescription Description, IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(om.BookingNumber, '') BookingNumber,
    IFNULL(n.HouseBillOfLading, '') HouseBillofLading, ci.discountamount DiscountAmount, IFNULL(ch.chargename, '') chargename, IFNULL(a.accountName, '') accountName,
    d.chargeamount, d.chargetax, d.chargeamount + d.chargetax + d.chargeLevy totalcharge
  FROM clientinvoicedetails d
    INNER JOIN clientinvoices ci ON ci.clientinvoiceid = d.invoiceid
    LEFT JOIN charges ch ON ch.chargeid = d.chargeid
    LEFT JOIN accounts a ON a.accountid = ch.accountID
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE DATE(ci.invoicedate) BETWEEN pdatefrom AND pdateto
  ORDER BY ci.invoicedate, ci.invoicenumber, d.invoicedetailid;
END //
DELIMITER ;
