DELIMITER $$
CREATE PROCEDURE selectemployeeleaveentitlement(IN pPositionClassificationID INT)
BEGIN
  SELECT e.EmployeeLeaveEntitlementID, e.StartDuration, e.EndDuration, e.PositionClassificationID, IFNULL(p.positionclassificationname, '') PositionClassificationName, e.NoOfDays, e.LeaveType
  FROM employeeleaveentitlement e LEFT JOIN employeepositionclassifications p ON p.positionclassificationid = e.PositionClassificationID
  WHERE e.PositionClassificationID = pPositionClassificationID ORDER BY e.LeaveType, e.StartDuration;
END$$
DELIMITER ;
