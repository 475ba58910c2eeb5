DELIMITER //
CREATE PROCEDURE editETA(IN pOceanmasterID INT, IN pETA DATETIME, IN pUserID INT)
BEGIN
  -- A master's new arrival date (port tracking screen), noted in the master's tracking log.
  UPDATE oceanmasters SET ETA = DATE(pETA) WHERE oceanmasterid = pOceanmasterID;
  INSERT INTO oceanmastertracking (oceanmasterid, eventname, eventstatus, details, userid)
  VALUES (pOceanmasterID, 'ETA UPDATED', 'Expected', DATE_FORMAT(pETA, '%d/%m/%Y'), IFNULL(pUserID, 0));
END //
DELIMITER ;
