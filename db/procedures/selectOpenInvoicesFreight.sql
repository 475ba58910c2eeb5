DELIMITER //
-- Open Invoices (freight): the freight invoices not paid in full, with what each asks, what has been received and what
-- is still due, as selectOpenInvoices lists the clearing ones.
CREATE PROCEDURE selectOpenInvoicesFreight()
BEGIN
  SELECT fi.invoicenumber, fi.invoicedate, IF(fi.totalamountpaid > 0, 'PART PAYMENT', 'UNPAID') invoicestatus, fi.invoiceamount - fi.totalamountpaid amountdue,
    fi.totalamountpaid, fi.invoiceamount, IFNULL(c.clientnumber, '') clientnumber, IFNULL(c.clientname, '') clientname, IFNULL(om.ContainerNumber, '') containernumber,
    IFNULL(om.BillOfLading, '') BillofLading, IFNULL(n.JobDescription, fi.notes) Description, IFNULL(fc.currencysymbol, '') CurrencySymbol,
    IFNULL(om.BookingNumber, '') BookingNumber, IFNULL(n.HouseBillOfLading, '') HouseBillofLading, 0 DiscountAmount, fi.exchangeRate currencyrate,
    IFNULL(om.ContainerMix, '') ContainerMix, 0 totaltax
  FROM freightinvoices fi
    LEFT JOIN clients c ON c.ClientId = fi.clientid
    LEFT JOIN norrarix n ON n.norrarixid = fi.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = fi.freightcurrencyid
  WHERE fi.invoiceamount - fi.totalamountpaid > 0
  ORDER BY c.clientname, fi.invoicedate;
END //
DELIMITER ;
