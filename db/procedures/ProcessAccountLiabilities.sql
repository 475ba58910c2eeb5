DELIMITER $$
CREATE PROCEDURE ProcessAccountLiabilities(IN pSalaryDate DATE, IN puserid INT)
BEGIN
  UPDATE payrollpayments SET Closed = 1 WHERE YEAR(salarydate) = YEAR(pSalaryDate) AND MONTH(salarydate) = MONTH(pSalaryDate);
END$$
DELIMITER ;
