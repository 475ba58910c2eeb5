DELIMITER $$
CREATE PROCEDURE selectLeaveDaysEntitled(IN pEmployeeID INT, IN pLeaveType VARCHAR(50))
BEGIN
  SELECT n.NoOfDays FROM employees e
    INNER JOIN employeeleaveentitlement n ON n.PositionClassificationID = e.ClassificationID AND n.LeaveType = pLeaveType
  WHERE e.employeeid = pEmployeeID
    AND TIMESTAMPDIFF(MONTH, IFNULL(e.employeeDOE, CURDATE()), CURDATE()) / 12 BETWEEN n.StartDuration AND n.EndDuration
  ORDER BY n.StartDuration LIMIT 1;
END$$
DELIMITER ;
