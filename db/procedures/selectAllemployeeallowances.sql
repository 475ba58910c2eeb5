DELIMITER //
CREATE PROCEDURE selectAllemployeeallowances()
BEGIN
  SELECT ea.employeeid, e.employeename, IFNULL(d.deptname, '') deptname, e.employeelastname employeeLastName, e.employeemiddlename employeeMiddleName,
    IFNULL(s.PaygradeID, 0) PayGradeID, ea.allowanceid, IFNULL(a.allowancename, '') allowancename, ea.allowanceamount, ea.allowancestatus, ea.recurrent
  FROM payrollemployeeallowances ea
    INNER JOIN employees e ON e.employeeid = ea.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = ea.employeeid
    LEFT JOIN payrollallowances a ON a.allowanceid = ea.allowanceid
  ORDER BY e.employeename, allowancename;
END //
DELIMITER ;
