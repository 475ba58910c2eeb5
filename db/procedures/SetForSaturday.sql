DELIMITER //
-- Sets the house for a Saturday job on the date given (the Saturday after the Friday it is set on).
CREATE PROCEDURE SetForSaturday(IN pNorraRixID INT, IN pDate DATETIME)
BEGIN
  INSERT INTO saturdayjobs (norrarixid, SaturdayDate) VALUES (pNorraRixID, DATE(pDate))
  ON DUPLICATE KEY UPDATE SaturdayDate = DATE(pDate);
END //
DELIMITER ;
