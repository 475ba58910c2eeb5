DELIMITER $$
CREATE PROCEDURE SelectEmployeeLeaveTimeTableByPeriod(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT CAST(e.employeeid AS CHAR) EmployeeID, e.employeename, e.EmployeeMiddleName, e.employeeLastName, ld.LeaveMonth MonthID, CAST(ld.LeaveYear AS CHAR) Year,
    CAST(ld.LeaveDay AS CHAR) Days, IFNULL(d.deptname, '') deptname, CAST(IFNULL(l.NoOfDays, 0) AS CHAR) NoOfDays, ld.LeaveType, l.LeaveDate, l.Status, l.ExcuseType, l.DateResumed, l.LeaveEnd
  FROM employeeleavedays ld
    INNER JOIN employees e ON e.employeeid = ld.EmployeeID
    LEFT JOIN employeeleaves l ON l.LeaveID = ld.LeaveID
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE STR_TO_DATE(CONCAT(ld.LeaveYear, '-', ld.LeaveMonth, '-', ld.LeaveDay), '%Y-%c-%e') BETWEEN pDateFrom AND pDateTo
  ORDER BY e.employeename, ld.LeaveYear, ld.LeaveMonth, ld.LeaveDay;
END$$
DELIMITER ;
