DELIMITER //
CREATE PROCEDURE mgtrptSelectStaffUpdatesByPeriod(IN pdatefrom DATE, IN pdateto DATE, IN pDeptId INT)
BEGIN
  -- The tracking updates that the staff of one department (0: every one) entered on houses in the period, one row each.
  SELECT k.trackingdate TrackingDate, IFNULL(d.deptname, '') DeptName, IFNULL(e.deptid, 0) DeptID, k.trackingid trackID, IFNULL(e.employeename, u.fullname) employeename,
    IFNULL(e.employeelastname, '') EmployeeLastName, IFNULL(e.employeeid, 0) EmployeeID, n.HouseBillOfLading, k.details Details, k.eventname EventName
  FROM norrarixtracking k
    INNER JOIN norrarix n ON n.norrarixid = k.norrarixid
    INNER JOIN users u ON u.userid = k.userid
    LEFT JOIN employees e ON e.employeeid = u.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE DATE(k.trackingdate) BETWEEN pdatefrom AND pdateto AND (IFNULL(pDeptId, 0) = 0 OR e.deptid = pDeptId)
  ORDER BY k.trackingdate;
END //
DELIMITER ;
