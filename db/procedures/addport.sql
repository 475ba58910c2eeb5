DELIMITER //
CREATE PROCEDURE addport(IN pname VARCHAR(100), IN pcode VARCHAR(20), IN pcity VARCHAR(100), IN pcountry VARCHAR(100))
BEGIN
  INSERT INTO ports (portname, portcode, portcity, portcountry) VALUES (pname, pcode, pcity, pcountry);
END //
DELIMITER ;
