DELIMITER //
CREATE PROCEDURE deletedestination(IN pdestinationID INT)
BEGIN
  DELETE FROM transportdestination WHERE transportdestinationID = pdestinationID;
END //
DELIMITER ;
