DELIMITER //
CREATE PROCEDURE SelectHRDailyReport(IN pDate DATE)
BEGIN
  SELECT e.employeename, e.employeemiddlename EmployeeMiddleName, e.employeelastname employeeLastName, l.ExcuseType, l.NoOfDays, l.LeaveEnd, l.LeaveDate,
    IFNULL(d.deptname, '') DeptName, l.Notes, l.Status, l.ExcuseType LType, IFNULL(u.fullname, '') fullName
  FROM employeeleaves l
    INNER JOIN employees e ON e.employeeid = l.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN users u ON u.userid = l.userid
  WHERE pDate BETWEEN DATE(l.LeaveDate) AND DATE(l.LeaveEnd)
  ORDER BY d.deptname, e.employeename;
END //
DELIMITER ;
