DELIMITER $$
CREATE PROCEDURE rptselectProcessedBankSalaries(IN pSalaryDate DATE)
BEGIN
  SELECT e.employeename, pp.netpay - pp.totalpaid balance, pp.loans, pp.netpay takehome, pp.taxableincome, pp.ssfdeduction ssf_deduction, pp.incometax,
    pp.basicsalary, e.employeetitle, pp.netpay, IFNULL(d.deptname, '') deptname, IFNULL(b.empbankname, '') empbankname, IFNULL(br.branchname, '') branchname,
    pp.totalallowance allowanceamount, pp.totalallowance, pp.incometax + pp.totalcontribution + pp.loans + pp.SalaryAdvance totaldeductions,
    IFNULL(s.accountno, '') Accountno, IFNULL(s.ssfno, '') ssfno, pp.totalcontribution
  FROM payrollpayments pp
    INNER JOIN employees e ON e.employeeid = pp.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
    LEFT JOIN payrollempbanks b ON b.empbankid = s.bankid
    LEFT JOIN payrollempbankbranches br ON br.empbankbranchid = s.branchid
  WHERE YEAR(pp.salarydate) = YEAR(pSalaryDate) AND MONTH(pp.salarydate) = MONTH(pSalaryDate) AND IFNULL(s.bankpay, 1) = 1
  ORDER BY b.empbankname, e.employeename;
END$$
DELIMITER ;
