DELIMITER //
-- Transport Payment List: the payments received on transport invoices in the period.
CREATE PROCEDURE selectPaymentListTransport(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT p.paymentid, p.totalamount paymentamountdue, p.amountpaid, p.totalamount - p.amountpaid balance, p.DatePaid datepaid, p.userid paymentuserid, p.paymentmode,
    p.number, i.clientinvoiceid invoiceid, i.invoiceamount, i.userid invoiceuserid, i.invoicenumber, i.invoicedate, i.invoicenotes,
    IF(i.totalamountpaid >= i.invoiceamount, 'PAID', 'UNPAID') invoicestatus, i.totalamountpaid, i.invoiceamount - i.discountamount - i.totalamountpaid amountdue,
    i.logID LogId, IFNULL(t.transportdestination, '') Destination, IFNULL(l.Billoflading, '') Billoflading, p.PaymentTransNo, p.notes Notes, p.WithholdingTax,
    p.receiptnumber ReceiptNumber, p.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientnumber, '') clientnumber
  FROM clientpayments p
    INNER JOIN clientinvoices i ON i.clientinvoiceid = p.invoiceid AND i.InvoiceType = 'TRANSPORT'
    LEFT JOIN logbook l ON l.logID = i.logID
    LEFT JOIN transportdestination t ON t.transportdestinationID = l.logDestLocationID
    LEFT JOIN clients c ON c.ClientId = p.clientid
  WHERE DATE(p.DatePaid) BETWEEN pdatefrom AND pdateto
  ORDER BY p.DatePaid, p.paymentid;
END //
DELIMITER ;
