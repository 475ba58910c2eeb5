DELIMITER //
CREATE PROCEDURE selectpkgExpDriversByExpID(IN pExpID INT)
BEGIN
  SELECT exportid, driverid, drivername, licensenumber, vehiclenumber, quantity FROM wh_pkgexportdrivers WHERE exportid = pExpID ORDER BY drivername;
END //
DELIMITER ;
