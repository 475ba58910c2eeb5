DELIMITER //
CREATE PROCEDURE editrole(IN proleid INT, IN prolename VARCHAR(100), IN proledescription VARCHAR(500))
BEGIN
  UPDATE roles SET rolename = prolename, roledescription = IFNULL(proledescription, '') WHERE roleid = proleid;
END //
DELIMITER ;
