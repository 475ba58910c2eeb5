DELIMITER //
CREATE PROCEDURE selectClientInvoicesByPeriod(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT ci.invoicenumber, ci.invoicedate, IF(ci.totalamountpaid >= ci.invoiceamount - ci.discountamount, 'PAID', 'UNPAID') invoicestatus,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue, ci.totalamountpaid, ci.invoiceamount, IFNULL(c.clientnumber, '') clientnumber,
    IFNULL(c.clientname, '') clientname, IFNULL(om.ContainerNumber, '') containernumber, IFNULL(om.BillOfLading, '') BillofLading,
    IFNULL(n.JobDescription, '') Description, IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(om.BookingNumber, '') BookingNumber,
    IFNULL(n.HouseBillOfLading, '') HouseBillofLading, ci.discountamount DiscountAmount, ci.currencyrate, IFNULL(om.ContainerMix, '') ContainerMix, ci.totaltax
  FROM clientinvoices ci
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE DATE(ci.invoicedate) BETWEEN pdatefrom AND pdateto
  ORDER BY ci.invoicedate, ci.invoicenumber;
END //
DELIMITER ;
