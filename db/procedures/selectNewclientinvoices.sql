DELIMITER //
-- A client's saved invoices that no debit note lists yet.
CREATE PROCEDURE selectNewclientinvoices(IN pclientid INT)
BEGIN
  SELECT ci.clientinvoiceid invoiceId, ci.invoiceamount, ci.houseid norrarixid, IFNULL(n.HouseBillOfLading, '') housebilloflading,
    ci.clientid, c.clientname, ci.userid, ci.invoicenumber, ci.invoicedate, ci.invoicenotes,
    IF(ci.totalamountpaid >= ci.invoiceamount - ci.discountamount, 'PAID', 'UNPAID') invoicestatus, ci.totalamountpaid,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue
  FROM clientinvoices ci
    INNER JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
  WHERE ci.clientid = pclientid AND ci.invoiceamount > 0
    AND NOT EXISTS (SELECT 1 FROM debitnoteinvoices dn WHERE dn.invoiceid = ci.clientinvoiceid)
  ORDER BY ci.invoicedate, ci.clientinvoiceid;
END //
DELIMITER ;
