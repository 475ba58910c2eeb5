DELIMITER //
-- The discounts given on an invoice that is still open (something left due), in total.
CREATE PROCEDURE selectclientopendiscounts(IN pinvoiceid INT)
BEGIN
  SELECT IFNULL(SUM(d.discountamount), 0) discountamount
  FROM clientdiscounts d INNER JOIN clientinvoices ci ON ci.clientinvoiceid = d.invoiceid
  WHERE d.invoiceid = pinvoiceid AND ci.invoiceamount - ci.discountamount - ci.totalamountpaid > 0;
END //
DELIMITER ;
