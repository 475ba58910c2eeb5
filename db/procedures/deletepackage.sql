DELIMITER //
CREATE PROCEDURE deletepackage(IN ppackageid INT)
BEGIN
  DELETE FROM packages WHERE packageid = ppackageid;
END //
DELIMITER ;
