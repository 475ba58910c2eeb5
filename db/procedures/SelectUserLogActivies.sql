DELIMITER //
CREATE PROCEDURE SelectUserLogActivies(IN pTrailType VARCHAR(50), IN pEmployeeId INT, IN pdatefrom DATE, IN pdateTo DATE)
BEGIN
  -- The activities logged in the period, of one kind (ALL: every kind) and by one employee (0: everyone).
  SELECT l.ActivityCategory, l.Activity, l.ActivitydateTime, l.HostDescription, l.Createdby, IFNULL(d.deptname, '') DeptName, IFNULL(e.employeename, '') EmployeeName,
    IFNULL(e.employeelastname, '') EmployeeLastName
  FROM logactivities l
    LEFT JOIN users u ON u.userid = l.CreatorID
    LEFT JOIN employees e ON e.employeeid = u.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE DATE(l.ActivitydateTime) BETWEEN pdatefrom AND pdateTo AND (IFNULL(pTrailType, 'ALL') IN ('ALL', '') OR l.ActivityCategory = pTrailType)
    AND (IFNULL(pEmployeeId, 0) = 0 OR e.employeeid = pEmployeeId)
  ORDER BY l.ActivitydateTime DESC;
END //
DELIMITER ;
