DELIMITER $$
CREATE PROCEDURE selectpayrollSalaryAdvanceBalance(IN pemployeeid INT)
BEGIN
  SELECT e.employeeid, e.employeename, SUM(a.SalaryAdvanceamount) totalSalaryAdvance, SUM(a.SalaryAdvancepaid) totalpaid, SUM(a.SalaryAdvanceamount - a.SalaryAdvancepaid) balance
  FROM payroll_salaryadvances a INNER JOIN employees e ON e.employeeid = a.employeeid WHERE a.employeeid = pemployeeid GROUP BY e.employeeid, e.employeename;
END$$
DELIMITER ;
