DELIMITER //
CREATE PROCEDURE mgtrptSelectStaffUpdates(IN pdeptID INT)
BEGIN
  -- This year's tracking updates of the staff of one department (0: every one), by month, staff and event.
  -- The Dashboard's call (its department pick) is served. UIOperationsLineStaff (Port Staff Jobs) has a caller without a department,
  -- but its report() never runs it, so no screen makes that call; dropping pdeptID would only make the Dashboard ignore its pick.
  SELECT MONTHNAME(MIN(k.trackingdate)) UpdateMonth, IFNULL(CONCAT(e.employeename, ' ', e.employeelastname), u.fullname) Staff, COUNT(*) updates,
    MONTH(MIN(k.trackingdate)) MonthID, IFNULL(d.deptname, '') DeptName, IFNULL(e.deptid, 0) DeptID, k.eventname EventName
  FROM norrarixtracking k
    INNER JOIN norrarix n ON n.norrarixid = k.norrarixid
    INNER JOIN users u ON u.userid = k.userid
    LEFT JOIN employees e ON e.employeeid = u.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE YEAR(k.trackingdate) = YEAR(CURDATE()) AND (IFNULL(pdeptID, 0) = 0 OR e.deptid = pdeptID)
  GROUP BY MONTH(k.trackingdate), u.userid, k.eventname
  ORDER BY MonthID, Staff;
END //
DELIMITER ;
