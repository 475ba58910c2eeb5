DELIMITER //
-- Marks a house as a temporary job.
CREATE PROCEDURE saveTempJob(IN phouseid INT)
BEGIN
  INSERT INTO temporaryjobs (houseID) SELECT phouseid FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM temporaryjobs WHERE houseID = phouseid);
END //
DELIMITER ;
