DELIMITER //
CREATE PROCEDURE editpriority(IN ppriorityid INT, IN pname VARCHAR(100))
BEGIN
  UPDATE priorities SET priorityname = pname WHERE priorityid = ppriorityid;
END //
DELIMITER ;
