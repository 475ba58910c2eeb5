DELIMITER //
CREATE PROCEDURE deletepkgDriver(IN pdriverid INT)
BEGIN
  DELETE FROM wh_otherdrivers WHERE driverid = pdriverid;
END //
DELIMITER ;
