DELIMITER //
CREATE PROCEDURE deleterole(IN proleid INT)
BEGIN
  DELETE FROM roles WHERE roleid = proleid;
END //
DELIMITER ;
