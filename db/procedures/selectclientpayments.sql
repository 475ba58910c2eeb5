DELIMITER //
-- A client's receipts with their invoices (Discount screen), as the payment list gives them.
CREATE PROCEDURE selectclientpayments(IN pclientid INT)
BEGIN
  SELECT p.paymentid, p.totalamount paymentamountdue, p.amountpaid, p.totalamount - p.amountpaid - p.PrevDeposit balance, p.DatePaid datepaid, p.userid paymentuserid,
    p.paymentmode, NULL chequeid, ci.houseid norrarixid, ci.userid invoiceuserid, p.number, p.invoiceid, ci.invoiceamount, IFNULL(n.HouseBillOfLading, '') housebilloflading, ci.invoicenumber, ci.invoicedate,
    ci.invoicenotes, IF(ci.totalamountpaid >= ci.invoiceamount - ci.discountamount, 'PAID', 'UNPAID') invoicestatus, ci.totalamountpaid,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue, p.PaymentTransNo, p.notes Notes, p.WithholdingTax, p.receiptnumber ReceiptNumber,
    IFNULL(fc.currencysymbol, '') CurrencySymbol, ci.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientnumber, '') clientnumber
  FROM clientpayments p
    INNER JOIN clientinvoices ci ON ci.clientinvoiceid = p.invoiceid
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE ci.clientid = pclientid
  ORDER BY p.DatePaid DESC, p.paymentid DESC;
END //
DELIMITER ;
