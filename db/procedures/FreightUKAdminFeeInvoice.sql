DELIMITER //
-- Admin / Comm. Invoice print: the fee invoice with its principal (client) and the fee period's month.
CREATE PROCEDURE FreightUKAdminFeeInvoice(IN pinvoiceid INT, IN pDate DATE)
BEGIN
  SELECT fi.invoicenumber, '' billoflading, '' housebilloflading, '' ContainerNumber, IFNULL(c.clientname, '') ClientName, fi.invoiceamount, '' vesselname, '' voyage,
    IFNULL(fi.FeeDate, pDate) eta, '' sailingdate, fi.invoicedate, '' sealnumber, fi.supplementary, IFNULL(c.clientaddress, '') Clientaddress,
    fi.invoiceamount - fi.totalamountpaid amountdue, fi.totalamountpaid, IFNULL(fc.currencysymbol, '') currencysymbol, '' BookingNumber, '' BoxFileNo,
    IFNULL(fc.exchangerate, fi.exchangeRate) exchangeRate, MONTH(IFNULL(fi.FeeDate, pDate)) InvoiceMonth, YEAR(IFNULL(fi.FeeDate, pDate)) InvoiceYear, fi.InvoiceType
  FROM freightinvoices fi
    LEFT JOIN clients c ON c.ClientId = fi.clientid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = IF(fi.freightcurrencyid > 0, fi.freightcurrencyid, (SELECT CurrencyID FROM freightsetup WHERE DefaultCurrency = 1 LIMIT 1))
  WHERE fi.freightinvoiceid = pinvoiceid;
END //
DELIMITER ;
