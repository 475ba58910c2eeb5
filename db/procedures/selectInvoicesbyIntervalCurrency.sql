DELIMITER //
-- The invoices dated from pdate1 to pdate2 with their currency and rate (the currency invoice list), as the warehouse
-- list gives its own. supplementary is NULL for a plain invoice.
CREATE PROCEDURE selectInvoicesbyIntervalCurrency(IN pdate1 DATE, IN pdate2 DATE)
BEGIN
  SELECT ci.clientinvoiceid invoiceid, ci.invoicenumber, ci.invoicedate, ci.invoicenotes notes,
    IF(ci.totalamountpaid >= ci.invoiceamount - ci.discountamount, 'PAID', 'UNPAID') invoicestatus, ci.invoiceamount, ci.totaltax,
    ci.totalamountpaid, ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue, ci.discountamount Discount, ci.WHT WithholdingTax,
    ci.clientid, IFNULL(c.clientname, '') clientname, ci.houseid norrarixid, IFNULL(n.HouseBillOfLading, '') housebilloflading,
    IFNULL(om.BillOfLading, '') billoflading, IFNULL(om.ContainerNumber, '') containernumber, IFNULL(om.JobNumber, '') jobNumber, 0 projectid,
    ci.currencyrate Currencyrate, IFNULL(fc.currencysymbol, '') Currencysymbol, IF(ci.supplementary = 0, NULL, ci.supplementary) supplementary
  FROM clientinvoices ci
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE DATE(ci.invoicedate) BETWEEN pdate1 AND pdate2
  ORDER BY ci.invoicedate, ci.invoicenumber;
END //
DELIMITER ;
