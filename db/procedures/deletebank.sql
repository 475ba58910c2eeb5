DELIMITER //
CREATE PROCEDURE deletebank(IN pbankid INT)
BEGIN
  DELETE FROM banks WHERE bankid = pbankid;
END //
DELIMITER ;
