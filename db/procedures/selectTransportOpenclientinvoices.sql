DELIMITER //
-- Receive Payment: the client's transport invoices with an amount still due. Transport invoices are client invoices of
-- InvoiceType TRANSPORT raised on a log book trip (logID); they reach the books as every invoice does
-- (postClientInvoice).
CREATE PROCEDURE selectTransportOpenclientinvoices(IN pclientid INT)
BEGIN
  SELECT i.clientinvoiceid invoiceId, i.invoiceamount, i.invoicenumber, i.invoicedate, i.invoicenotes notes, i.invoicenotes,
    IF(i.totalamountpaid >= i.invoiceamount AND i.invoiceamount > 0, 'PAID', 'UNPAID') invoicestatus, i.totalamountpaid,
    i.invoiceamount - i.discountamount - i.totalamountpaid amountdue, i.logID, i.clientid, i.clientid ClientID, IFNULL(c.clientname, '') clientname,
    IFNULL(t.transportdestination, '') destination
  FROM clientinvoices i
    LEFT JOIN clients c ON c.ClientId = i.clientid
    LEFT JOIN logbook l ON l.logID = i.logID
    LEFT JOIN transportdestination t ON t.transportdestinationID = l.logDestLocationID
  WHERE i.InvoiceType = 'TRANSPORT' AND i.clientid = pclientid AND i.invoiceamount > 0 AND i.invoiceamount - i.discountamount - i.totalamountpaid > 0
  ORDER BY i.invoicedate, i.clientinvoiceid;
END //
DELIMITER ;
