DELIMITER $$
CREATE PROCEDURE rptEmployeePaySlip(IN pSalaryDate DATE, IN pEmployeeID INT)
BEGIN
  SELECT e.employeename, e.employeeLastName, e.employeeMiddleName, e.employeetitle, e.TIN, e.StaffNo, IFNULL(d.deptname, '') deptname, IFNULL(l.locationname, '') LocationName,
    pp.netpay - pp.totalpaid balance, pp.loans, pp.netpay takehome, pp.taxableincome, pp.ssfdeduction ssf_deduction, pp.incometax, pp.basicsalary, pp.grosspay, pp.salarydate SalaryDate,
    pp.netpay NetPay, pp.totalallowance, pp.incometax + pp.totalcontribution + pp.loans + pp.SalaryAdvance totaldeductions, pp.SalaryAdvance, pp.DaysAbsent,
    pp.employerssf SSEmployer, pp.ssfdeduction SSEmployee, IFNULL(b.empbankname, '') empbankname, IFNULL(br.branchname, '') branchname, IFNULL(s.ssfno, '') ssfno,
    IFNULL(s.accountno, '') accountno, IF(IFNULL(s.bankpay, 1) = 1, 'BANK', 'CASH') bankpay, IFNULL(s.TierNo, '') TierNo,
    x.AllowanceName, x.allowanceamount, CAST(x.allowanceid AS CHAR) allowanceid, x.DeductionName, IF(x.variation = 'PERCENTAGE', pp.basicsalary * x.AmountDeducted / 100, x.AmountDeducted) AmountDeducted, CAST(x.contributionid AS CHAR) contributionid
  FROM payrollpayments pp
    INNER JOIN employees e ON e.employeeid = pp.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN payrolllocations l ON l.locationid = e.locationid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
    LEFT JOIN payrollempbanks b ON b.empbankid = s.bankid
    LEFT JOIN payrollempbankbranches br ON br.empbankbranchid = s.branchid
    LEFT JOIN (
      SELECT ea.employeeid, a.allowancename AllowanceName, ea.allowanceamount, ea.allowanceid, NULL DeductionName, NULL AmountDeducted, NULL contributionid, NULL variation
        FROM payrollemployeeallowances ea INNER JOIN payrollallowances a ON a.allowanceid = ea.allowanceid WHERE ea.allowancestatus = 'ACTIVE'
      UNION ALL
      SELECT ec.employeeid, NULL, NULL, NULL, c.Contribution_Type_Name, ec.EmployeeAmount, ec.contributionid, ec.variation
        FROM payrollemployeecontributions ec INNER JOIN pay_contribution_type c ON c.Contribution_Type_ID = ec.contributionid
    ) x ON x.employeeid = pp.employeeid
  WHERE pp.employeeid = pEmployeeID AND YEAR(pp.salarydate) = YEAR(pSalaryDate) AND MONTH(pp.salarydate) = MONTH(pSalaryDate);
END$$
DELIMITER ;
