DELIMITER //
CREATE PROCEDURE addnewrole(IN prolename VARCHAR(100), IN proledescription VARCHAR(500))
BEGIN
  INSERT INTO roles (rolename, roledescription) VALUES (prolename, IFNULL(proledescription, ''));
END //
DELIMITER ;
