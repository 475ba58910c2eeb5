DELIMITER //
CREATE PROCEDURE selectEmployeesAndQualification()
BEGIN
  SELECT e.*, e.status EmployeeStatus, IFNULL(d.deptname, '') deptname, IFNULL(l.locationname, '') locationname, IFNULL(st.employeeStaffType, '') employeeStaffType,
    IFNULL(pg.PayGrade, '') paygrade, IFNULL(pg.paygradesalary, 0) paygradesalary, IFNULL(s.basicsalary, 0) basicsalary, s.ssfno, s.accountno,
    s.bankid empbankid, IFNULL(b.empbankname, '') empbankname, IFNULL(b.BankCode, 0) BankCode, s.branchid empbankbranchid, IFNULL(br.branchname, '') branchname,
    s.incometax, s.active, s.bankpay, s.TierNo, s.PayrollComments, IFNULL(tr.terminationreason, '') terminationreason,
    IFNULL(pc.positionclassificationname, '') positionclassificationName
  FROM employees e
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN payrolllocations l ON l.locationid = e.locationid
    LEFT JOIN employeestafftypes st ON st.employeeStaffTypeid = e.StaffTypeID
    LEFT JOIN employeepaygrades pg ON pg.paygradeid = e.paygradeid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
    LEFT JOIN payrollempbanks b ON b.empbankid = s.bankid
    LEFT JOIN payrollempbankbranches br ON br.empbankbranchid = s.branchid
    LEFT JOIN employeeterminationreasons tr ON tr.reasonid = e.TerminationReasonID
    LEFT JOIN employeepositionclassifications pc ON pc.positionclassificationid = e.ClassificationID
  ORDER BY e.employeename;
END //
DELIMITER ;
