DELIMITER //
-- Employees on the payroll (with a basic salary).
CREATE PROCEDURE selectPayrollEmployees()
BEGIN
  SELECT e.employeeid employeeId, e.employeename, e.employeephone, IFNULL(d.deptname, '') deptname, e.employeelastname employeeLastname,
    e.employeemiddlename employeeMiddleName, s.basicsalary BasicSalary, 0 LoanBalance, 0 MonthlyDeduct
  FROM payrollbasicsalary s
    INNER JOIN employees e ON e.employeeid = s.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE s.active = 1
  ORDER BY e.employeename, e.employeelastname;
END //
DELIMITER ;
