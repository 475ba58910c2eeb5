DELIMITER //
-- The lines of an invoice with its currency (the BL transactions' invoice details).
CREATE PROCEDURE selectInvoiceDetailsCurr(IN pInvoiceId INT)
BEGIN
  SELECT d.chargeamount, d.chargetax, d.chargeLevy, d.chargeid ChargeId, IFNULL(c.chargename, '') Chargename, ci.clientinvoiceid invoiceid, ci.invoiceamount,
    ci.invoicenumber, ci.invoicedate Invoicedate, ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue, ci.freightcurrencyid CurrencyId
  FROM clientinvoicedetails d
    INNER JOIN clientinvoices ci ON ci.clientinvoiceid = d.invoiceid
    LEFT JOIN charges c ON c.chargeid = d.chargeid
  WHERE d.invoiceid = pInvoiceId
  ORDER BY d.invoicedetailid;
END //
DELIMITER ;
