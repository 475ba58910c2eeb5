DELIMITER //
CREATE PROCEDURE deleteMemoType(IN pmemotypeid INT)
BEGIN
  DELETE FROM memotypes WHERE memotypeid = pmemotypeid;
END //
DELIMITER ;
