DELIMITER //
-- Assigns a driver (wh_otherdrivers) to carry a quantity of a re-export.
CREATE PROCEDURE addpkgexportDriver(IN pexportid INT, IN pdriverid INT, IN pdrivername VARCHAR(150), IN plicensenumber VARCHAR(50), IN pvehiclenumber VARCHAR(50), IN pquantity INT)
BEGIN
  INSERT INTO wh_pkgexportdrivers (exportid, driverid, drivername, licensenumber, vehiclenumber, quantity)
  SELECT pexportid, pdriverid, IF(IFNULL(pdrivername, '') = '', IFNULL(d.drivername, ''), pdrivername), IF(IFNULL(plicensenumber, '') = '', IFNULL(d.licensenumber, ''), plicensenumber),
    IF(IFNULL(pvehiclenumber, '') = '', IFNULL(d.vehiclenumber, ''), pvehiclenumber), IFNULL(pquantity, 0)
  FROM (SELECT 1) one LEFT JOIN wh_otherdrivers d ON d.driverid = pdriverid;
END //
DELIMITER ;
