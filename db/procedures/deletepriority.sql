DELIMITER //
CREATE PROCEDURE deletepriority(IN ppriorityid INT)
BEGIN
  DELETE FROM priorities WHERE priorityid = ppriorityid;
END //
DELIMITER ;
