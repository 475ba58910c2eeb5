DELIMITER $$
CREATE PROCEDURE deleteemployeeLeaveExcuseTaken(IN pemployeeLeaveid INT)
BEGIN
  DELETE FROM employeeleavedays WHERE LeaveID = pemployeeLeaveid;
END$$
DELIMITER ;
