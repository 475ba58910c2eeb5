DELIMITER $$
CREATE PROCEDURE SelectEmployeesLeaveAuthorized(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT e.employeename, e.EmployeeMiddleName, e.employeeLastName, l.ExcuseType, l.NoOfDays, IFNULL(l.LeaveEnd, l.LeaveDate) LeaveEnd, l.LeaveDate, IFNULL(d.deptname, '') DeptName,
    IFNULL(l.ResumeDate, IFNULL(l.LeaveEnd, l.LeaveDate)) ResumeDate
  FROM employeeleaves l
    INNER JOIN employees e ON e.employeeid = l.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN users u ON u.userid = l.userid
  WHERE l.Permission = 0 AND l.Status = 'AUTHORIZED' AND l.LeaveDate BETWEEN pdatefrom AND pdateto
  ORDER BY l.LeaveDate, e.employeename;
END$$
DELIMITER ;
