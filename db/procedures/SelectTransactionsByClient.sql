DELIMITER //
-- A customer's transactions (Client Info and Transactions): each invoice it was sent and each payment received from it,
-- newest first; a payment carries its PaymentTransNo as TransNo, which opens the invoices that payment settled.
CREATE PROCEDURE SelectTransactionsByClient(IN pClientId INT)
BEGIN
  SELECT t.* FROM (
    SELECT i.invoiceamount amountpaid, i.invoicedate datepaid, IFNULL(u.fullname, '') fullname, i.clientid, i.invoicenumber receiptnumber,
      i.invoicenotes Notes, i.houseid houseID, IFNULL(n.HouseBillOfLading, '') HouseBillofLading, 0 TransNo, IFNULL(fc.currencysymbol, '') CurrencySymbol,
      IF(i.InvoiceType = '', 'INVOICE', i.InvoiceType) TransactionType, i.clientinvoiceid id
    FROM clientinvoices i
      LEFT JOIN users u ON u.userid = i.userid
      LEFT JOIN norrarix n ON n.norrarixid = i.houseid
      LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = i.freightcurrencyid
    WHERE i.clientid = pClientId
    UNION ALL
    SELECT p.amountpaid, p.DatePaid, IFNULL(u.fullname, ''), p.clientid, p.receiptnumber,
      p.notes, p.norrarixid, IFNULL(n.HouseBillOfLading, ''), p.PaymentTransNo, IFNULL(fc.currencysymbol, ''),
      'PAYMENT', p.paymentid
    FROM clientpayments p
      LEFT JOIN users u ON u.userid = p.userid
      LEFT JOIN norrarix n ON n.norrarixid = p.norrarixid
      LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = p.CurrencyId
    WHERE p.clientid = pClientId) t
  ORDER BY t.datepaid DESC, t.id DESC;
END //
DELIMITER ;
