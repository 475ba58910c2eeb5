DELIMITER //
CREATE PROCEDURE addcompanyvehiclesticker(IN PcompanyvehicleID INT, IN pstickerid INT, IN pexpirydate DATE, IN pLastRenewedDate DATE, IN pDetails VARCHAR(255))
BEGIN
  INSERT INTO log_vehiclestickers (companyvehicleID, stickerid, expirydate, LastRenewedDate, Details)
  VALUES (PcompanyvehicleID, pstickerid, pexpirydate, pLastRenewedDate, IFNULL(pDetails, ''));
END //
DELIMITER ;
