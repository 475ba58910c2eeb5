DELIMITER //
-- Takes the house off the Saturday jobs.
CREATE PROCEDURE RemoveFromSaturday(IN pNorraRixID INT)
BEGIN
  DELETE FROM saturdayjobs WHERE norrarixid = pNorraRixID;
END //
DELIMITER ;
