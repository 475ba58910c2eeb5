DELIMITER //
-- The discounts given on a client's open invoices (something left due), in total.
CREATE PROCEDURE selectclientopendiscounts1(IN pclientid INT)
BEGIN
  SELECT IFNULL(SUM(d.discountamount), 0) discountamount
  FROM clientdiscounts d INNER JOIN clientinvoices ci ON ci.clientinvoiceid = d.invoiceid
  WHERE d.clientid = pclientid AND ci.invoiceamount - ci.discountamount - ci.totalamountpaid > 0;
END //
DELIMITER ;
