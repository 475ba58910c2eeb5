DELIMITER //
-- temporaryID 1 when the house is a temporary job; no row otherwise.
CREATE PROCEDURE selectTemporaryJob(IN phouseID INT)
BEGIN
  SELECT 1 temporaryID FROM temporaryjobs WHERE houseID = phouseID LIMIT 1;
END //
DELIMITER ;
