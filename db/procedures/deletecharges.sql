DELIMITER //
CREATE PROCEDURE deletecharges(IN pchargeid INT)
BEGIN
  DELETE FROM charges WHERE chargeid = pchargeid;
END //
DELIMITER ;
