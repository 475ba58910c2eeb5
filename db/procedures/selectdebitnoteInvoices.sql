DELIMITER //
-- The invoices a debit note groups (debitnoteinvoices), each with what is still due on it.
CREATE PROCEDURE selectdebitnoteInvoices(IN pdebitNoteID INT)
BEGIN
  SELECT ci.clientinvoiceid invoiceId, ci.invoiceamount, ci.houseid norrarixid, IFNULL(n.HouseBillOfLading, '') housebilloflading, ci.clientid, ci.userid,
    ci.invoicenumber, ci.invoicedate, ci.invoicenotes,
    IF(ci.invoiceamount - ci.discountamount - ci.totalamountpaid > 0, 'UNPAID', 'PAID') invoicestatus, ci.totalamountpaid,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue
  FROM debitnoteinvoices d
    INNER JOIN clientinvoices ci ON ci.clientinvoiceid = d.invoiceid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
  WHERE d.debitnoteid = pdebitNoteID
  ORDER BY ci.invoicedate, ci.clientinvoiceid;
END //
DELIMITER ;
