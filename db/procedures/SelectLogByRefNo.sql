DELIMITER //
-- The latest log book entry with reference (bill of lading) pRefNo.
CREATE PROCEDURE SelectLogByRefNo(IN pRefNo VARCHAR(100))
BEGIN
  SELECT l.logID, l.carID VehicleID, l.ClientID clientID, IFNULL(c.clientname, '') ClientName, IFNULL(c.clientnumber, '') ClientNumber
  FROM logbook l LEFT JOIN clients c ON c.ClientId = l.ClientID
  WHERE l.Billoflading = pRefNo
  ORDER BY l.logID DESC LIMIT 1;
END //
DELIMITER ;
