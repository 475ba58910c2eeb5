DELIMITER //
CREATE PROCEDURE selectClientBalance(IN pClientID INT)
BEGIN
  SELECT IFNULL(SUM(invoiceamount - discountamount - totalamountpaid), 0) balance
  FROM clientinvoices WHERE clientid = pClientID;
END //
DELIMITER ;
