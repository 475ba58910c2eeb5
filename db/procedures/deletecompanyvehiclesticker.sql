DELIMITER //
CREATE PROCEDURE deletecompanyvehiclesticker(IN pvehicleStickerid INT)
BEGIN
  DELETE FROM log_vehiclestickers WHERE vehiclestickerid = pvehicleStickerid;
END //
DELIMITER ;
