DELIMITER //
-- The clients' freight receipts taken in the period (the Receipt List; its month/year reader is not reached).
CREATE PROCEDURE selectFreightPaymentList(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT p.paymentid, p.amountdue paymentamountdue, p.amountpaid, p.amountdue - p.amountpaid balance, p.datepaid, p.userid paymentuserid, p.paymentmode,
    fi.freightinvoiceid invoiceid, fi.invoiceamount, fi.houseid norrarixid, IFNULL(om.BillOfLading, '') BillofLading, IFNULL(om.BookingNumber, '') BookingNumber,
    IFNULL(om.ContainerNumber, '') Containernumber, IFNULL(n.HouseBillOfLading, '') housebilloflading, fi.clientid, IFNULL(c.clientname, '') clientName, fi.invoicenumber,
    fi.invoicedate, fi.notes invoicenotes, fi.invoicestatus, fi.totalamountpaid, fi.invoiceamount - fi.totalamountpaid amountdue, IFNULL(fc.currencysymbol, '') Currencysymbol
  FROM freightpayments p
    INNER JOIN freightinvoices fi ON fi.freightinvoiceid = p.invoiceid
    LEFT JOIN clients c ON c.ClientId = fi.clientid
    LEFT JOIN norrarix n ON n.norrarixid = fi.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = fi.freightcurrencyid
  WHERE p.PaymentType = 'RECEIPT' AND DATE(p.datepaid) BETWEEN pdatefrom AND pdateto
  ORDER BY p.datepaid, p.paymentid;
END //
DELIMITER ;
