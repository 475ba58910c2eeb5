DELIMITER //
CREATE PROCEDURE editpkgDriver(IN pdriverid INT, IN pvehiclenumber VARCHAR(50), IN pdrivername VARCHAR(150), IN plicensenumber VARCHAR(50))
BEGIN
  UPDATE wh_otherdrivers SET vehiclenumber = IFNULL(pvehiclenumber, ''), drivername = pdrivername, licensenumber = IFNULL(plicensenumber, '') WHERE driverid = pdriverid;
END //
DELIMITER ;
