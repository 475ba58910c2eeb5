DELIMITER //
CREATE PROCEDURE selectclientforpayment()
BEGIN
  SELECT c.ClientId, c.clientname, c.clientaddress, c.clientnumber,
    IFNULL((SELECT SUM(cr.credit) FROM clientcredits cr WHERE cr.clientid = c.ClientId), 0) credit,
    SUM(ci.invoiceamount - ci.discountamount - ci.totalamountpaid) AmountDue
  FROM clients c INNER JOIN clientinvoices ci ON ci.clientid = c.ClientId
  GROUP BY c.ClientId, c.clientname, c.clientaddress, c.clientnumber
  HAVING AmountDue > 0
  ORDER BY c.clientname;
END //
DELIMITER ;
