DELIMITER //
CREATE PROCEDURE portcombo()
BEGIN
  SELECT portid, portname, portcode, portcity FROM ports ORDER BY portname;
END //
DELIMITER ;
