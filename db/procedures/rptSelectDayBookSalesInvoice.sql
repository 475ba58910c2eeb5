DELIMITER //
-- The day book's sales: the client invoices dated the day.
CREATE PROCEDURE rptSelectDayBookSalesInvoice(IN pdate DATE)
BEGIN
  SELECT i.invoicedate, IFNULL(c.clientname, '') clientname, i.invoicenumber, i.invoiceamount, i.clientinvoiceid invoiceid, i.clientid
  FROM clientinvoices i LEFT JOIN clients c ON c.ClientId = i.clientid WHERE DATE(i.invoicedate) = pdate ORDER BY i.invoicenumber;
END //
DELIMITER ;
