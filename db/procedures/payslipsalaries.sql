DELIMITER $$
CREATE PROCEDURE payslipsalaries(IN pemployeeid INT, IN psalarydate DATE)
BEGIN
  SELECT CAST(e.employeeid AS CHAR) employeeid, e.employeename, e.employeeMiddleName, e.employeeLastName, e.employeetitle, e.StaffNo, IFNULL(d.deptname, '') DeptName, pp.salarydate Salarydate, pp.basicsalary,
    pp.totalallowance, pp.totalallowanceTax, pp.grosspay, pp.taxableincome, pp.incometax, pp.ssfdeduction ssf_deduction, pp.ssfdeduction employeessf, 0 employeessfTier2,
    pp.employerssf, 0 employerssfTier1, pp.ssfdeduction + pp.employerssf total_ssf, pp.loans, pp.SalaryAdvance, pp.netpay, pp.netpay takehome, pp.totalpaid,
    pp.netpay - pp.totalpaid balance, pp.incometax + pp.totalcontribution + pp.loans + pp.SalaryAdvance totalDeductions, pp.totalcontribution - pp.ssfdeduction totalContributionTax,
    IFNULL(s.ssfno, '') ssfno
  FROM payrollpayments pp
    INNER JOIN employees e ON e.employeeid = pp.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
    LEFT JOIN payrollempbanks b ON b.empbankid = s.bankid
    LEFT JOIN payrollempbankbranches br ON br.empbankbranchid = s.branchid
  WHERE YEAR(pp.salarydate) = YEAR(psalarydate) AND MONTH(pp.salarydate) = MONTH(psalarydate)
    AND pp.employeeid = pemployeeid;
END$$
DELIMITER ;
