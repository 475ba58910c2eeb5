DELIMITER //
CREATE PROCEDURE deletepackagetype(IN ppackagetypeid INT)
BEGIN
  DELETE FROM packagetypes WHERE packagetypeid = ppackagetypeid;
END //
DELIMITER ;
