DELIMITER //
CREATE PROCEDURE selectsundrydebtors()
BEGIN
  SELECT ci.clientid, IFNULL(c.clientname, '') clientname, SUM(ci.invoiceamount - ci.discountamount - ci.totalamountpaid) clientbalance
  FROM clientinvoices ci LEFT JOIN clients c ON c.ClientId = ci.clientid
  GROUP BY ci.clientid, c.clientname
  HAVING clientbalance > 0
  ORDER BY c.clientname;
END //
DELIMITER ;
