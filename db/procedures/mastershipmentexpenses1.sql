DELIMITER //
CREATE PROCEDURE mastershipmentexpenses1(IN pmasterid INT, OUT totalexpenses DECIMAL(16,2))
BEGIN
  SELECT IFNULL(SUM(masterinvoiceamount), 0) INTO totalexpenses FROM masterexpenses WHERE masterid = pmasterid;
END //
DELIMITER ;
