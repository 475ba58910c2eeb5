DELIMITER //
CREATE PROCEDURE shipmentRefunds(IN pmasterid INT, OUT companyRefunds DECIMAL(16,2), OUT clientRefunds DECIMAL(16,2))
BEGIN
  SELECT IFNULL(SUM(amountreimbursed), 0) INTO companyRefunds FROM masterexpenses WHERE masterid = pmasterid;
  SELECT IFNULL(SUM(r.amountpaid), 0) INTO clientRefunds
  FROM clientrefundpayments r INNER JOIN norrarix n ON n.norrarixid = r.houseid
  WHERE n.oceanmasterid = pmasterid;
END //
DELIMITER ;
