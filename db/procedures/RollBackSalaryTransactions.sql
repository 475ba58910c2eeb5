DELIMITER $$
CREATE PROCEDURE RollBackSalaryTransactions(IN pSalDate DATE)
BEGIN
  UPDATE payrollpayments SET Closed = 0 WHERE YEAR(salarydate) = YEAR(pSalDate) AND MONTH(salarydate) = MONTH(pSalDate);
END$$
DELIMITER ;
