DELIMITER //
-- The admin / commission fee invoices (Admin / Comm. Invoice, no house) not transferred in full, in their currency or
-- else the default freight currency.
CREATE PROCEDURE selectOpenfreightFesInvoices()
BEGIN
  SELECT fi.freightinvoiceid invoiceId, fi.invoiceamount, fi.clientid, IFNULL(c.clientname, '') clientName, IFNULL(c.clientnumber, '') clientNumber, fi.userid,
    fi.invoicenumber, fi.invoicedate, MONTHNAME(IFNULL(fi.FeeDate, fi.invoicedate)) invoicemonth, YEAR(IFNULL(fi.FeeDate, fi.invoicedate)) invoiceyear, fi.InvoiceType invoiceType,
    fi.totalamountpaid, fi.invoiceamount - fi.totalamountpaid amountdue, IFNULL(fc.freightcurrencyid, 0) freightCurrencyID, IFNULL(fc.freightcurrency, '') freightCurrency,
    IFNULL(fc.exchangerate, 1) exchangeRate, IFNULL(fc.currencysymbol, '') Currencysymbol
  FROM freightinvoices fi
    LEFT JOIN clients c ON c.ClientId = fi.clientid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = IF(fi.freightcurrencyid > 0, fi.freightcurrencyid, (SELECT CurrencyID FROM freightsetup WHERE DefaultCurrency = 1 LIMIT 1))
  WHERE fi.houseid = 0 AND fi.invoiceamount > fi.totalamountpaid
  ORDER BY fi.invoicedate, fi.freightinvoiceid;
END //
DELIMITER ;
