DELIMITER $$
-- Set Leave Days stores the short types (ANNUAL, CASUAL, SICK, ...); the leave screen asks by its own names
-- (PAID ANNUAL LEAVE, CASUAL LEAVE, SICK LEAVE, ...): either name of a type finds its days.
CREATE PROCEDURE selectLeaveDaysEntitled(IN pEmployeeID INT, IN pLeaveType VARCHAR(50))
BEGIN
  SELECT n.NoOfDays FROM employees e
    INNER JOIN employeeleaveentitlement n ON n.PositionClassificationID = e.ClassificationID AND pLeaveType IN (n.LeaveType, CONCAT(n.LeaveType, ' LEAVE'), CONCAT('PAID ', n.LeaveType, ' LEAVE'))
  WHERE e.employeeid = pEmployeeID
    AND TIMESTAMPDIFF(MONTH, IFNULL(e.employeeDOE, CURDATE()), CURDATE()) / 12 BETWEEN n.StartDuration AND n.EndDuration
  ORDER BY n.StartDuration LIMIT 1;
END$$
DELIMITER ;
