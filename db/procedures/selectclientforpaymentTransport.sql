DELIMITER //
-- Receive Payment: the clients who owe on a transport invoice.
CREATE PROCEDURE selectclientforpaymentTransport()
BEGIN
  SELECT DISTINCT c.ClientId, c.clientname, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientnumber, '') clientnumber
  FROM clients c INNER JOIN clientinvoices i ON i.clientid = c.ClientId
  WHERE i.InvoiceType = 'TRANSPORT' AND i.invoiceamount > 0 AND i.invoiceamount - i.discountamount - i.totalamountpaid > 0
  ORDER BY c.clientname;
END //
DELIMITER ;
