DELIMITER //
CREATE PROCEDURE selectAllcompanyvehiclestickers()
BEGIN
  SELECT s.vehiclestickerid, s.companyvehicleID VehicleID, v.VehicleReg carNumber, v.VehicleDescription vehicleDescription,
    s.stickerid, IFNULL(k.stickername, '') stickername, s.expirydate, IFNULL(s.LastRenewedDate, s.expirydate) lastrenewedDate, s.Details, s.ItemFinished
  FROM log_vehiclestickers s
    INNER JOIN log_companyvehicles v ON v.VehicleID = s.companyvehicleID
    LEFT JOIN log_stickers k ON k.stickerid = s.stickerid
  ORDER BY v.VehicleReg, s.expirydate;
END //
DELIMITER ;
