DELIMITER $$
CREATE PROCEDURE selectemployeetotalSalaryAdvance()
BEGIN
  SELECT MAX(a.SalaryAdvanceid) SalaryAdvanceID, e.employeeid, e.employeename, SUM(a.SalaryAdvanceamount) totalSalaryAdvance, SUM(a.SalaryAdvancepaid) totalpaid, SUM(a.SalaryAdvanceamount - a.SalaryAdvancepaid) balance
  FROM payroll_salaryadvances a INNER JOIN employees e ON e.employeeid = a.employeeid GROUP BY e.employeeid, e.employeename ORDER BY e.employeename;
END$$
DELIMITER ;
