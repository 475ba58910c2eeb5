DELIMITER //
-- The clients who owe on a freight invoice.
CREATE PROCEDURE selectclientforfreightpayment()
BEGIN
  SELECT DISTINCT c.ClientId, c.clientname, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientnumber, '') clientnumber
  FROM clients c INNER JOIN freightinvoices fi ON fi.clientid = c.ClientId
  WHERE fi.houseid > 0 AND fi.invoiceamount > fi.totalamountpaid
  ORDER BY c.clientname;
END //
DELIMITER ;
