DELIMITER //
CREATE PROCEDURE selectroles()
BEGIN
  SELECT roleid, rolename, roledescription FROM roles ORDER BY rolename;
END //
DELIMITER ;
