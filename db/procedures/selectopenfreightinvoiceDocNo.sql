DELIMITER //
-- The freight invoices of a document (booking) number with an amount still due.
CREATE PROCEDURE selectopenfreightinvoiceDocNo(IN pDocNo VARCHAR(100))
BEGIN
  SELECT fi.freightinvoiceid invoiceId, fi.invoiceamount, fi.houseid norrarixid, IFNULL(om.BookingNumber, '') BookingNumber, IFNULL(n.HouseBillOfLading, '') housebilloflading,
    fi.clientid, IFNULL(c.clientname, '') clientName, IFNULL(c.clientnumber, '') clientNumber, fi.userid, fi.invoicenumber, fi.invoicedate, fi.notes invoicenotes,
    fi.invoicestatus, fi.totalamountpaid, fi.invoiceamount - fi.totalamountpaid amountdue, fi.freightcurrencyid freightCurrencyID,
    IFNULL(fc.freightcurrency, '') freightCurrency, fi.exchangeRate, IFNULL(fc.currencysymbol, '') Currencysymbol
  FROM freightinvoices fi
    LEFT JOIN clients c ON c.ClientId = fi.clientid
    LEFT JOIN norrarix n ON n.norrarixid = fi.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = fi.freightcurrencyid
  WHERE fi.houseid > 0 AND fi.invoiceamount > fi.totalamountpaid AND om.BookingNumber = pDocNo
  ORDER BY fi.invoicedate, fi.freightinvoiceid;
END //
DELIMITER ;
