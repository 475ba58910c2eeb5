DELIMITER //
CREATE PROCEDURE deleteuser(IN puserid INT)
BEGIN
  DELETE FROM users WHERE userid = puserid;
END //
DELIMITER ;
