DELIMITER //
CREATE PROCEDURE deletemasterexpense(IN pinvoiceid INT)
BEGIN
  DELETE FROM masterexpensesdetails WHERE masterinvoiceid = pinvoiceid;
  CALL unpostTransactions(CONCAT('ME-', pinvoiceid));
  DELETE FROM masterexpenses WHERE masterexpenseid = pinvoiceid;
END //
DELIMITER ;
