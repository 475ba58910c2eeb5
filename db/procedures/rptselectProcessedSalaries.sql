DELIMITER //
CREATE PROCEDURE rptselectProcessedSalaries(IN pSalaryDate DATE)
BEGIN
  SELECT e.employeename, pp.netpay - pp.totalpaid balance, pp.loans, pp.netpay takehome, pp.taxableincome, pp.ssfdeduction ssf_deduction, pp.incometax,
    IFNULL(s.basicsalary, 0) basicsalary, e.employeetitle, pp.netpay, IFNULL(d.deptname, '') deptname, pp.grosspay - IFNULL(s.basicsalary, 0) allowanceamount,
    pp.grosspay - IFNULL(s.basicsalary, 0) totalallowance, pp.incometax + pp.ssfdeduction + pp.loans + pp.SalaryAdvance totaldeductions, pp.ssfdeduction totalcontribution,
    s.accountno Accountno, s.ssfno
  FROM payrollpayments pp
    INNER JOIN employees e ON e.employeeid = pp.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
  WHERE YEAR(pp.salarydate) = YEAR(pSalaryDate) AND MONTH(pp.salarydate) = MONTH(pSalaryDate)
  ORDER BY d.deptname, e.employeename;
END //
DELIMITER ;
