DELIMITER //
CREATE PROCEDURE selectTotalInvoicediscount(IN pinvoiceid INT)
BEGIN
  SELECT discountamount FROM clientinvoices WHERE clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
