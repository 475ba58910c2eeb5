DELIMITER //
-- A driver for re-exports (wh_otherdrivers). pkgSetExpDrivers' file import calls it (as addpkgdriver) with a second
-- vehicle number and a contact number too, which the table does not keep: that call cannot be served.
CREATE PROCEDURE addpkgDriver(IN pvehiclenumber VARCHAR(50), IN pdrivername VARCHAR(150), IN plicensenumber VARCHAR(50))
BEGIN
  INSERT INTO wh_otherdrivers (vehiclenumber, drivername, licensenumber) VALUES (IFNULL(pvehiclenumber, ''), pdrivername, IFNULL(plicensenumber, ''));
END //
DELIMITER ;
