DELIMITER $$
CREATE PROCEDURE SelectEmployeesOnLeaveByType(IN pdatefrom DATE, IN pdateto DATE, IN pType VARCHAR(50))
BEGIN
  SELECT e.employeename, e.EmployeeMiddleName, e.employeeLastName, l.ExcuseType, l.NoOfDays, IFNULL(l.LeaveEnd, l.LeaveDate) LeaveEnd, l.LeaveDate, IFNULL(d.deptname, '') DeptName,
    l.Notes, l.Status, IF(l.Permission = 1, 'PERMISSION', 'LEAVE') LType, GREATEST(DATEDIFF(IFNULL(l.LeaveEnd, l.LeaveDate), CURDATE()), 0) RemainDays, IFNULL(u.fullname, '') fullName
  FROM employeeleaves l
    INNER JOIN employees e ON e.employeeid = l.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN users u ON u.userid = l.userid
  WHERE l.Status IN ('AUTHORIZED', 'LEAVE TAKEN') AND l.LeaveDate <= pdateto AND IFNULL(l.LeaveEnd, l.LeaveDate) >= pdatefrom AND l.ExcuseType = pType
  ORDER BY l.LeaveDate, e.employeename;
END$$
DELIMITER ;
