DELIMITER $$
CREATE PROCEDURE selectEmployeesProcessedBank(IN pSalaryDate DATE)
BEGIN
  SELECT e.employeename, pp.netpay takehome, IFNULL(s.accountno, '') accountno, IFNULL(s.bankid, 0) empbankid, IFNULL(b.empbankname, '') empbankname, IFNULL(br.branchname, '') branchname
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
