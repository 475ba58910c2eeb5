DELIMITER //
CREATE PROCEDURE selectPaymentList(IN pdatefrom DATETIME, IN pdateto DATETIME)
BEGIN
  SELECT p.paymentid, p.totalamount paymentamountdue, p.amountpaid, p.totalamount - p.amountpaid - p.PrevDeposit balance, p.DatePaid datepaid, p.userid paymentuserid,
    p.paymentmode, NULL chequeid, p.number, p.invoiceid, ci.invoiceamount, IFNULL(n.HouseBillOfLading, '') housebilloflading, ci.invoicenumber, ci.invoicedate,
    ci.invoicenotes, IF(ci.totalamountpaid >= ci.invoiceamount - ci.discountamount, 'PAID', 'UNPAID') invoicestatus, ci.totalamountpaid,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue, p.PaymentTransNo, p.notes Notes, p.WithholdingTax, p.receiptnumber ReceiptNumber,
    IFNULL(fc.currencysymbol, '') CurrencySymbol, ci.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientnumber, '') clientnumber
  FROM clientpayments p
    INNER JOIN clientinvoices ci ON ci.clientinvoiceid = p.invoiceid
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE DATE(p.DatePaid) BETWEEN DATE(pdatefrom) AND DATE(pdateto)
  ORDER BY p.DatePaid DESC, p.paymentid DESC;
END //
DELIMITER ;
