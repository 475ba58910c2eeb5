DELIMITER $$
CREATE PROCEDURE SelectLeaveTakenAndLeft(IN pYear INT)
BEGIN
  SELECT CAST(e.employeeid AS CHAR) EmployeeID, e.employeename empName, IFNULL((SELECT n.NoOfDays FROM employeeleaveentitlement n WHERE n.PositionClassificationID = e.ClassificationID AND n.LeaveType = t.LeaveType
      AND TIMESTAMPDIFF(MONTH, IFNULL(e.employeeDOE, CURDATE()), CURDATE()) / 12 BETWEEN n.StartDuration AND n.EndDuration ORDER BY n.StartDuration LIMIT 1), 0) LimitDays, IFNULL((SELECT SUM(l.NoOfDays) FROM employeeleaves l WHERE l.employeeid = e.employeeid AND l.ExcuseType IN (t.LeaveType, CONCAT(t.LeaveType, ' LEAVE'), CONCAT('PAID ', t.LeaveType, ' LEAVE')) AND l.Permission = 0
      AND l.Status IN ('AUTHORIZED', 'LEAVE TAKEN', 'RESUMED') AND YEAR(l.LeaveDate) = pYear), 0) DaysAccrued, t.LeaveType, CAST(pYear AS CHAR) LeaveYear,
    IFNULL(d.deptname, '') DeptName, e.employeelastname empLName, e.employeemiddlename empMName
  FROM employees e
    CROSS JOIN (SELECT DISTINCT LeaveType FROM employeeleaveentitlement) t
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE e.status <> 'INACTIVE'
  ORDER BY e.employeename, t.LeaveType;
END$$
DELIMITER ;
