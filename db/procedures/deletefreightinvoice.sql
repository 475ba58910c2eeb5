DELIMITER //
-- A freight invoice no receipt has been taken on.
CREATE PROCEDURE deletefreightinvoice(IN pinvoiceid INT)
BEGIN
  DELETE FROM freightinvoices WHERE freightinvoiceid = pinvoiceid AND totalamountpaid = 0;
END //
DELIMITER ;
