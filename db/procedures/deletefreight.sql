DELIMITER //
CREATE PROCEDURE deletefreight(IN pfreightid INT)
BEGIN
  DELETE FROM freights WHERE freightid = pfreightid;
END //
DELIMITER ;
