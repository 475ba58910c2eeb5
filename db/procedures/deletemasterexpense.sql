DELIMITER //
CREATE PROCEDURE deletemasterexpense(IN pinvoiceid INT)
BEGIN
  DELETE FROM masterexpensesdetails WHERE masterinvoiceid = pinvoiceid;
  DELETE FROM transactions WHERE transactionNumber = CONCAT('ME-', pinvoiceid);
  DELETE FROM masterexpenses WHERE masterexpenseid = pinvoiceid;
END //
DELIMITER ;
