DELIMITER //
CREATE PROCEDURE selecttotalinvoicediscounts(IN pinvoiceid INT)
BEGIN
  SELECT IFNULL(SUM(discountamount), 0) discountamount FROM clientinvoices WHERE clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
