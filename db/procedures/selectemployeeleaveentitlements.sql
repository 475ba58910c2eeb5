DELIMITER //
CREATE PROCEDURE selectemployeeleaveentitlements()
BEGIN
  SELECT e.EmployeeLeaveEntitlementID, e.StartDuration, e.EndDuration, e.PositionClassificationID,
    IFNULL(p.positionclassificationname, '') PositionClassificationName, e.NoOfDays, e.LeaveType
  FROM employeeleaveentitlement e LEFT JOIN employeepositionclassifications p ON p.positionclassificationid = e.PositionClassificationID
  ORDER BY PositionClassificationName, e.LeaveType, e.StartDuration;
END //
DELIMITER ;
