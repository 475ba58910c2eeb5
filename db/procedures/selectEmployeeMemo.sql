DELIMITER //
CREATE PROCEDURE selectEmployeeMemo(IN pEmployeeID INT, IN pDeptID INT)
BEGIN
  SELECT m.memoid, IFNULL(MAX(s.Seen), 0) Seen, m.memodate, m.memostatus, m.Subject, m.FromStaffID employeeID,
    IFNULL(e.employeename, '') employeeName, IFNULL(d.deptname, '') deptName,
    IFNULL(e.employeelastname, '') EmployeeLastName, IFNULL(e.employeemiddlename, '') EmployeeMiddleName
  FROM memos m
    LEFT JOIN memostaff s ON s.memoid = m.memoid AND s.employeeid = pEmployeeID
    LEFT JOIN memodepts md ON md.memoid = m.memoid AND md.deptid = pDeptID
    LEFT JOIN employees e ON e.employeeid = m.FromStaffID
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE s.memostaffid IS NOT NULL OR md.memodeptid IS NOT NULL
  GROUP BY m.memoid, m.memodate, m.memostatus, m.Subject, m.FromStaffID, e.employeename, d.deptname, e.employeelastname, e.employeemiddlename
  ORDER BY m.memodate DESC, m.memoid DESC;
END //
DELIMITER ;
