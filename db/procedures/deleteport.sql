DELIMITER //
CREATE PROCEDURE deleteport(IN pportid INT)
BEGIN
  DELETE FROM ports WHERE portid = pportid;
END //
DELIMITER ;
