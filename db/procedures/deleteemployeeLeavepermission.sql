DELIMITER $$
CREATE PROCEDURE deleteemployeeLeavepermission(IN pemployeeLeaveid INT)
BEGIN
  DELETE FROM employeeleaves WHERE LeaveID = pemployeeLeaveid AND Permission = 1;
END$$
DELIMITER ;
