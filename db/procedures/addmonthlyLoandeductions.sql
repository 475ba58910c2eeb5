DELIMITER $$
CREATE PROCEDURE addmonthlyLoandeductions(IN pemployeeid INT, IN pdeductionamount DECIMAL(16,2))
BEGIN
  INSERT INTO payroll_loanmonthlydeductions (employeeid, MonthlyDeduct) VALUES (pemployeeid, IFNULL(pdeductionamount, 0))
  ON DUPLICATE KEY UPDATE MonthlyDeduct = IFNULL(pdeductionamount, 0);
END$$
DELIMITER ;
