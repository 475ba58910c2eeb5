DELIMITER $$
CREATE PROCEDURE SaveLeaveDays(IN pMonth INT, IN pYear INT, IN pDay INT, IN pEmployeeID INT, IN pLeaveType VARCHAR(50), IN pLeaveID INT)
BEGIN
  DELETE FROM employeeleavedays WHERE EmployeeID = pEmployeeID AND LeaveYear = pYear AND LeaveMonth = pMonth AND LeaveDay = pDay;
  INSERT INTO employeeleavedays (EmployeeID, LeaveID, LeaveType, LeaveYear, LeaveMonth, LeaveDay, NoOfDays) VALUES (pEmployeeID, IFNULL(pLeaveID, 0), IFNULL(pLeaveType, ''), pYear, pMonth, pDay, 1);
END$$
DELIMITER ;
