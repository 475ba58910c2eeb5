DELIMITER $$
CREATE PROCEDURE DeleteLeaveDays(IN pMonth INT, IN pYear INT, IN pDay INT, IN pEmployeeID INT)
BEGIN
  DELETE FROM employeeleavedays WHERE EmployeeID = pEmployeeID AND LeaveYear = pYear AND LeaveMonth = pMonth AND LeaveDay = pDay;
END$$
DELIMITER ;
