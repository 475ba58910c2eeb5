DELIMITER //
CREATE PROCEDURE resetuserpassword(IN puserid INT, IN ppassword VARCHAR(255))
BEGIN
  UPDATE users SET password = ppassword WHERE userid = puserid;
END //
DELIMITER ;
