DELIMITER //
CREATE PROCEDURE DeleteTempJob(IN phouseid INT)
BEGIN
  DELETE FROM temporaryjobs WHERE houseID = phouseid;
END //
DELIMITER ;
