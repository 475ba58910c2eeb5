DELIMITER //
CREATE PROCEDURE selectpayrollbasicsalary()
BEGIN
  SELECT s.employeeid, e.employeename, IFNULL(d.deptname, '') deptname, s.TIN, e.employeelastname employeeLastName, e.employeemiddlename employeeMiddleName,
    s.PaygradeID paygradeid, IFNULL(g.PayGrade, '') PayGrade, s.basicsalary, s.ssfno, s.accountno, s.bankid empbankid, IFNULL(b.empbankname, '') empbankname,
    s.branchid empbankbranchid, IFNULL(br.branchname, '') branchname, s.incometax, s.active, s.bankpay, s.TierNo, s.PayrollComments
  FROM payrollbasicsalary s
    INNER JOIN employees e ON e.employeeid = s.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN employeepaygrades g ON g.paygradeid = s.PaygradeID
    LEFT JOIN payrollempbanks b ON b.empbankid = s.bankid
    LEFT JOIN payrollempbankbranches br ON br.empbankbranchid = s.branchid
  ORDER BY e.employeename, e.employeelastname;
END //
DELIMITER ;
