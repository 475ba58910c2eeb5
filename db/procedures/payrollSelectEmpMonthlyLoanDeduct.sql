DELIMITER $$
CREATE PROCEDURE payrollSelectEmpMonthlyLoanDeduct(IN pemployeeid INT)
BEGIN
  SELECT MonthlyDeduct FROM payroll_loanmonthlydeductions WHERE employeeid = pemployeeid;
END$$
DELIMITER ;
