DELIMITER //
CREATE PROCEDURE editcompanyvehiclesticker(IN pvehiclestickerid INT, IN pcompanycarID INT, IN pstickerid INT, IN pexpirydate DATE, IN pLastRenewedDate DATE, IN pDetails VARCHAR(255), IN pItemFinished SMALLINT)
BEGIN
  UPDATE log_vehiclestickers SET companyvehicleID = pcompanycarID, stickerid = pstickerid, expirydate = pexpirydate,
    LastRenewedDate = pLastRenewedDate, Details = IFNULL(pDetails, ''), ItemFinished = pItemFinished
  WHERE vehiclestickerid = pvehiclestickerid;
END //
DELIMITER ;
