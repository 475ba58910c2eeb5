DELIMITER $$
CREATE PROCEDURE deleteemployeeLeave(IN pemployeeLeaveid INT)
BEGIN
  DELETE FROM employeeleavedays WHERE LeaveID = pemployeeLeaveid;
  DELETE FROM employeeleaves WHERE LeaveID = pemployeeLeaveid;
END$$
DELIMITER ;
