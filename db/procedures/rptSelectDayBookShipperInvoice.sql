DELIMITER //
-- The day book's shipper invoices dated the day.
CREATE PROCEDURE rptSelectDayBookShipperInvoice(IN pdate DATE)
BEGIN
  SELECT i.invoicedate, IFNULL(sa.shippingagentname, '') shippingagentname, i.invoicenumber, i.invoiceamount, i.shipperinvoiceid invoiceid, i.shipperid shippingagentid
  FROM shipperinvoices i LEFT JOIN shippingagents sa ON sa.shippingagentid = i.shipperid WHERE DATE(i.invoicedate) = pdate ORDER BY i.invoicenumber;
END //
DELIMITER ;
