DELIMITER $$
CREATE PROCEDURE selectPayrollSalaryadvancesToProcess()
BEGIN
  SELECT a.SalaryAdvanceid, a.employeeid, e.employeename, IFNULL(d.deptname, '') deptname, e.employeeLastName, e.employeeMiddleName, a.SalaryAdvanceamount,
    IFNULL(a.SalaryAdvancedate, DATE '0001-01-01') SalaryAdvancedate, a.userid, IFNULL(u.username, '') username, a.notes, a.paymode, a.SalaryAdvancepaid TotalPaid,
    a.SalaryAdvanceamount - a.SalaryAdvancepaid SalaryAdvanceBalance, a.SalaryAdvanceid TransactionNo, IFNULL(a.DateToPay, IFNULL(a.SalaryAdvancedate, DATE '0001-01-01')) DateToPay
  FROM payroll_salaryadvances a
    INNER JOIN employees e ON e.employeeid = a.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN users u ON u.userid = a.userid
  WHERE a.SalaryAdvanceamount > a.SalaryAdvancepaid ORDER BY e.employeename;
END$$
DELIMITER ;
