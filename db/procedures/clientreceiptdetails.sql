DELIMITER //
CREATE PROCEDURE clientreceiptdetails(IN ppaymentid INT)
BEGIN
  SELECT IFNULL(ci.invoicenumber, '') invoicenumber, IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress, p.paymentmode,
    IFNULL(c.clientphone, '') clientphone, IFNULL(ci.invoiceamount, 0) invoiceamount, IFNULL(ci.totalamountpaid, 0) totalamountpaid,
    IFNULL(ci.invoiceamount - ci.discountamount - ci.totalamountpaid, 0) balance, IFNULL(c.clientcity, '') clientcity, p.amountpaid, p.number, p.receiptnumber,
    IFNULL(om.ContainerNumber, '') containernumber, p.notes, IFNULL(u.fullname, '') payfullname, IFNULL(om.BillOfLading, '') BillofLading,
    IFNULL(n.HouseBillOfLading, '') housebilloflading, p.DatePaid, IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(fc.CurrencyUnit, '') CurrencyUnit,
    IFNULL(fc.CurrencyUnitMultiple, '') CurrencyUnitMultiple, IFNULL(fc.freightcurrency, '') freightcurrency, p.WithholdingTax,
    IFNULL(ci.invoiceamount - ci.discountamount - ci.totalamountpaid, 0) AmountDue
  FROM clientpayments p
    LEFT JOIN clientinvoices ci ON ci.clientinvoiceid = p.invoiceid
    LEFT JOIN clients c ON c.ClientId = p.clientid
    LEFT JOIN norrarix n ON n.norrarixid = p.norrarixid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
    LEFT JOIN users u ON u.userid = p.userid
  WHERE p.paymentid = ppaymentid;
END //
DELIMITER ;
