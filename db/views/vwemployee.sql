CREATE VIEW vwemployee AS
  SELECT e.employeeId, e.employeename, e.employeeaddress, e.employeecity, e.employeeemail, e.employeephone, e.employeetitle,
    e.deptid, IFNULL(d.deptname, '') deptname, IFNULL(d.DeptHeadID, 0) DeptHeadID, IFNULL(l.locationname, '') locationname,
    e.TIN, e.employeeLastname, e.employeeMiddleName, e.NextOfKin, e.NextOfKinPhone, e.StaffNo, e.status EmployeeStatus,
    e.MaritalStatus, e.Gender, IFNULL(e.employeeDOB, DATE '0001-01-01') employeeDOB, IFNULL(e.employeeDOE, DATE '0001-01-01') employeeDOE,
    IFNULL(e.Picture, '') Picture, e.StaffTypeID, IFNULL(st.employeeStaffType, '') employeeStaffType, e.paygradeid, IFNULL(pg.PayGrade, '') PayGrade,
    s.ssfno, s.accountno, s.bankid empbankid, IFNULL(b.empbankname, '') empbankname, s.branchid empbankbranchid, IFNULL(br.branchname, '') branchname,
    IFNULL(e.TerminationDate, DATE '0001-01-01') TerminationDate, e.TerminationReasonID, IFNULL(tr.terminationreason, '') terminationreason,
    e.ClassificationID, IFNULL(pc.positionclassificationname, '') positionclassificationName, e.Certificate,
    IFNULL(e.DateOf1stAppoint, DATE '0001-01-01') DateOf1stAppoint, e.PositionOn1stAppointment,
    IFNULL(e.DateOfCurrentAppointment, DATE '0001-01-01') DateOfCurrentAppointment, IFNULL(e.signature, '') signature, e.Phone1, e.Hometown, e.MaidenName,
    e.locationid, e.status, e.ReleaseClerk, e.DeliveryClerk, e.SystemEmployee, e.LocationStatus, e.NonResident, e.SecondaryJob, e.IDNo, e.IDType, e.SSNO, e.ResidentialAddress, e.DigitalAddress
  FROM employees e
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN payrolllocations l ON l.locationid = e.locationid
    LEFT JOIN employeestafftypes st ON st.employeeStaffTypeid = e.StaffTypeID
    LEFT JOIN employeepaygrades pg ON pg.paygradeid = e.paygradeid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
    LEFT JOIN payrollempbanks b ON b.empbankid = s.bankid
    LEFT JOIN payrollempbankbranches br ON br.empbankbranchid = s.branchid
    LEFT JOIN employeeterminationreasons tr ON tr.reasonid = e.TerminationReasonID
    LEFT JOIN employeepositionclassifications pc ON pc.positionclassificationid = e.ClassificationID;
