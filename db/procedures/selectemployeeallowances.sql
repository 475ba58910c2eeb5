DELIMITER $$
CREATE PROCEDURE selectemployeeallowances(IN pemployeeid INT)
BEGIN
  SELECT ea.employeeid, e.employeename, IFNULL(d.deptname, '') deptname, e.employeeLastName, e.employeeMiddleName, e.paygradeid PayGradeID, ea.allowanceid,
    IFNULL(a.allowancename, '') allowancename, ea.allowanceamount, ea.allowancestatus, ea.recurrent
  FROM payrollemployeeallowances ea INNER JOIN employees e ON e.employeeid = ea.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid LEFT JOIN payrollallowances a ON a.allowanceid = ea.allowanceid
  WHERE ea.employeeid = pemployeeid ORDER BY a.allowancename;
END$$
DELIMITER ;
