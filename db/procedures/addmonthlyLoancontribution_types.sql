DELIMITER $$
CREATE PROCEDURE addmonthlyLoancontribution_types(IN pemployeeid INT, IN pEmployeeAmount DECIMAL(16,2))
BEGIN
  INSERT INTO payroll_loanmonthlydeductions (employeeid, MonthlyDeduct) VALUES (pemployeeid, IFNULL(pEmployeeAmount, 0))
  ON DUPLICATE KEY UPDATE MonthlyDeduct = IFNULL(pEmployeeAmount, 0);
END$$
DELIMITER ;
