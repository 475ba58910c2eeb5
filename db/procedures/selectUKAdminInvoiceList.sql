DELIMITER //
-- Admin fee invoices dated in the period.
CREATE PROCEDURE selectUKAdminInvoiceList(IN pdateFrom DATE, IN pdateTo DATE)
BEGIN
  SELECT fi.freightinvoiceid invoiceid, fi.clientid, IFNULL(c.clientname, '') clientname, fi.userid userID, IFNULL(u.username, '') username,
    fi.invoicenumber, fi.invoicedate, DATE_FORMAT(fi.FeeDate, '%M %Y') Period, fi.invoicestatus, fi.totalamountpaid,
    fi.invoiceamount - fi.totalamountpaid amountdue, fi.InvoiceType, IFNULL(fc.currencysymbol, '') CurrencySymbol, fi.invoiceamount
  FROM freightinvoices fi
    LEFT JOIN clients c ON c.clientid = fi.clientid
    LEFT JOIN users u ON u.userid = fi.userid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = fi.freightcurrencyid
  WHERE fi.FeeDate IS NOT NULL AND DATE(fi.invoicedate) BETWEEN pdateFrom AND pdateTo
  ORDER BY fi.invoicedate, fi.freightinvoiceid;
END //
DELIMITER ;
