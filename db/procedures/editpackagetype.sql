DELIMITER //
CREATE PROCEDURE editpackagetype(IN ppackagetypeid INT, IN ppackagetypename VARCHAR(100))
BEGIN
  UPDATE packagetypes SET packagetypename = ppackagetypename WHERE packagetypeid = ppackagetypeid;
END //
DELIMITER ;
