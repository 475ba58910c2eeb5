DELIMITER //
CREATE PROCEDURE editpkgexportDriver(IN pexportid INT, IN pquantity INT, IN pdriverid INT)
BEGIN
  UPDATE wh_pkgexportdrivers SET quantity = IFNULL(pquantity, 0) WHERE exportid = pexportid AND driverid = pdriverid;
END //
DELIMITER ;
