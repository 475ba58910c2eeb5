DELIMITER $$
CREATE PROCEDURE selectsalarybydate(IN psalarydate DATE)
BEGIN
  SELECT e.employeeid, e.employeename, e.employeeemail, IFNULL(d.deptname, '') deptname, e.employeeLastName, e.employeeMiddleName, pp.taxableincome, pp.salarydate,
    pp.incometax, pp.grosspay, pp.ssfdeduction ssf_deduction, pp.loans, pp.userid, pp.netpay, pp.netpay takehome, pp.totalpaid, pp.netpay - pp.totalpaid balance, pp.basicsalary,
    IFNULL(s.branchid, 0) empbankbranchid, IFNULL(s.bankid, 0) empbankid, IFNULL(b.empbankname, '') empbankname,
    pp.incometax + pp.totalcontribution + pp.loans + pp.SalaryAdvance totalDeductions, pp.totalallowance
  FROM payrollpayments pp
    INNER JOIN employees e ON e.employeeid = pp.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
    LEFT JOIN payrollempbanks b ON b.empbankid = s.bankid
  WHERE YEAR(pp.salarydate) = YEAR(psalarydate) AND MONTH(pp.salarydate) = MONTH(psalarydate)
  ORDER BY e.employeename;
END$$
DELIMITER ;
