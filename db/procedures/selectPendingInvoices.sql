DELIMITER //
-- Invoice List, pending: the client invoices with an amount still due (same columns as selectInvoicesbyInterval).
CREATE PROCEDURE selectPendingInvoices()
BEGIN
  SELECT ci.clientinvoiceid invoiceid, ci.invoicenumber, ci.invoicedate, ci.invoicenotes notes,
    IF(ci.totalamountpaid >= ci.invoiceamount - ci.discountamount, 'PAID', 'UNPAID') invoicestatus, ci.invoiceamount, ci.totalamountpaid,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue, ci.supplementary,
    ci.clientid, IFNULL(c.clientname, '') clientname, ci.houseid norrarixid, IFNULL(n.HouseBillOfLading, '') housebilloflading,
    IFNULL(om.BillOfLading, '') billoflading, IFNULL(om.ContainerNumber, '') containernumber, IFNULL(n.ContainerStatus, '') ContainerStatus,
    ci.userid UserID, ci.WHT WithholdingTax, ci.freightcurrencyid CurrencyId, IFNULL(fc.currencysymbol, '') CurrencySymbol, ci.discountamount DiscountAmount,
    IFNULL((SELECT SUM(cr.credit) FROM clientcredits cr WHERE cr.invoiceid = ci.clientinvoiceid), 0) Credit, ci.QtyInvoice
  FROM clientinvoices ci
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE ci.invoiceamount > 0 AND ci.invoiceamount - ci.discountamount - ci.totalamountpaid > 0
  ORDER BY ci.invoicedate, ci.invoicenumber;
END //
DELIMITER ;
