DELIMITER //
-- Open Invoices By Client (all invoices): a customer's invoices of the period in one currency, with what each asks, what
-- has been received on it and what is still due (also in the local currency, at the invoice's rate).
CREATE PROCEDURE selectAllInvoicesByClientID(IN pdatefrom DATE, IN pdateto DATE, IN pClientID INT, IN pCurrencyId INT)
BEGIN
  SELECT ci.invoicenumber, ci.invoicedate,
    IF(ci.invoiceamount - ci.discountamount - ci.totalamountpaid <= 0, 'PAID', IF(ci.totalamountpaid > 0, 'PART PAYMENT', 'UNPAID')) invoicestatus,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue, ci.totalamountpaid, ci.invoiceamount, IFNULL(c.clientnumber, '') clientnumber,
    IFNULL(c.clientname, '') clientname, IFNULL(om.ContainerNumber, '') containernumber, IFNULL(om.BillOfLading, '') BillofLading, IFNULL(n.JobDescription, '') Description,
    IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(om.BookingNumber, '') BookingNumber, IFNULL(n.HouseBillOfLading, '') HouseBillofLading,
    IFNULL((SELECT SUM(cc.credit) FROM clientcredits cc WHERE cc.clientid = ci.clientid), 0) credit, ci.discountamount DiscountAmount, ci.currencyrate,
    IFNULL(om.ContainerMix, '') ContainerMix, ci.totaltax, ci.WHT WithholdingTax, (ci.invoiceamount - ci.discountamount - ci.totalamountpaid) * ci.currencyrate CediAmountDue,
    IFNULL((SELECT currencyname FROM currency LIMIT 1), '') LocalCurrency, ci.TotalLevy
  FROM clientinvoices ci
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE ci.clientid = pClientID AND DATE(ci.invoicedate) BETWEEN pdatefrom AND pdateto AND (IFNULL(pCurrencyId, 0) = 0 OR ci.freightcurrencyid = pCurrencyId)
  ORDER BY ci.invoicedate, ci.clientinvoiceid;
END //
DELIMITER ;
