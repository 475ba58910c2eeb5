DELIMITER //
-- Transport invoice lists: the transport invoices of the period. Transport invoices are client invoices of InvoiceType
-- TRANSPORT raised on a log book trip (logID); they reach the books as every invoice does (postClientInvoice).
CREATE PROCEDURE selectTransportInvoices(IN pdate1 DATE, IN pdate2 DATE)
BEGIN
  SELECT i.clientinvoiceid invoiceid, i.invoiceamount, i.invoicenumber, i.invoicedate, i.invoicenotes notes, i.invoicenotes,
    IF(i.totalamountpaid >= i.invoiceamount AND i.invoiceamount > 0, 'PAID', 'UNPAID') invoicestatus, i.totalamountpaid,
    i.invoiceamount - i.discountamount - i.totalamountpaid amountdue, i.logID, i.clientid, i.clientid ClientID, IFNULL(c.clientname, '') clientname,
    IFNULL(t.transportdestination, '') destination
  FROM clientinvoices i
    LEFT JOIN clients c ON c.ClientId = i.clientid
    LEFT JOIN logbook l ON l.logID = i.logID
    LEFT JOIN transportdestination t ON t.transportdestinationID = l.logDestLocationID
  WHERE i.InvoiceType = 'TRANSPORT' AND i.invoiceamount > 0 AND DATE(i.invoicedate) BETWEEN pdate1 AND pdate2
  ORDER BY i.invoicedate, i.clientinvoiceid;
END //
DELIMITER ;
