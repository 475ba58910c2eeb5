DELIMITER $$
CREATE PROCEDURE SelectEmployeesGoingOnFutureLeave(IN pGoingdatefrom DATE, IN pGoingdateto DATE)
BEGIN
  SELECT e.employeename, e.EmployeeMiddleName, e.employeeLastName, l.ExcuseType, l.NoOfDays, IFNULL(l.LeaveEnd, l.LeaveDate) LeaveEnd, l.LeaveDate, IFNULL(d.deptname, '') DeptName,
    IFNULL(l.ResumeDate, IFNULL(l.LeaveEnd, l.LeaveDate)) ResumeDate
  FROM employeeleaves l
    INNER JOIN employees e ON e.employeeid = l.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN users u ON u.userid = l.userid
  WHERE l.Permission = 0 AND l.Status IN ('PENDING', 'APPROVED', 'AUTHORIZED') AND l.LeaveDate BETWEEN pGoingdatefrom AND pGoingdateto
  ORDER BY l.LeaveDate, e.employeename;
END$$
DELIMITER ;
