DELIMITER $$
CREATE PROCEDURE EmployeeLeaveTaken(IN pLeaveID INT)
BEGIN
  UPDATE employeeleaves SET Status = 'LEAVE TAKEN' WHERE LeaveID = pLeaveID;
END$$
DELIMITER ;
