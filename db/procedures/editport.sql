DELIMITER //
CREATE PROCEDURE editport(IN pportid INT, IN pname VARCHAR(100), IN pcode VARCHAR(20), IN pcity VARCHAR(100), IN pcountry VARCHAR(100))
BEGIN
  UPDATE ports SET portname = pname, portcode = pcode, portcity = pcity, portcountry = pcountry WHERE portid = pportid;
END //
DELIMITER ;
