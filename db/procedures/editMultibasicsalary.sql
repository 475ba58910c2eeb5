DELIMITER $$
CREATE PROCEDURE editMultibasicsalary(IN pbasicsalary DECIMAL(16,2), IN pemployeeid INT, IN pincometax TINYINT(1), IN pactive TINYINT(1), IN pbankpay TINYINT(1))
BEGIN
  UPDATE payrollbasicsalary SET basicsalary = IFNULL(pbasicsalary, 0), incometax = IFNULL(pincometax, 1), active = IFNULL(pactive, 1), bankpay = IFNULL(pbankpay, 1) WHERE employeeid = pemployeeid;
END$$
DELIMITER ;
