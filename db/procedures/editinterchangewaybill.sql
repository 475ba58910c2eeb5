DELIMITER //
-- Saves the interchange, date, waybill number and driver of the interchange waybill of house pnorrarixID.
CREATE PROCEDURE editinterchangewaybill(IN pinterchange VARCHAR(100), IN pinterchangeDate DATE, IN pwaybill VARCHAR(100), IN pnorrarixID INT,
  IN puserID INT, IN pDriverName VARCHAR(150))
BEGIN
  UPDATE interchangewaybills SET interchange = pinterchange, interchangeDate = pinterchangeDate, waybill = pwaybill, userID = puserID,
    DriverName = pDriverName
  WHERE norrarixID = pnorrarixID;
END //
DELIMITER ;
