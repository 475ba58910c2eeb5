DELIMITER //
CREATE PROCEDURE addpackagetype(IN ppackagetypename VARCHAR(100))
BEGIN
  INSERT INTO packagetypes (packagetypename) VALUES (ppackagetypename);
END //
DELIMITER ;
