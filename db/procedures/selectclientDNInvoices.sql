DELIMITER //
-- The invoices of a debit note, for its printout.
CREATE PROCEDURE selectclientDNInvoices(IN pdebitNoteid INT)
BEGIN
  SELECT dn.debitnoteid, ci.invoicenumber, ci.invoicedate, IFNULL(n.HouseBillOfLading, '') housebilloflading, ci.invoiceamount,
    ci.totalamountpaid, ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue
  FROM debitnoteinvoices dn
    INNER JOIN clientinvoices ci ON ci.clientinvoiceid = dn.invoiceid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
  WHERE dn.debitnoteid = pdebitNoteid
  ORDER BY ci.invoicedate, ci.clientinvoiceid;
END //
DELIMITER ;
