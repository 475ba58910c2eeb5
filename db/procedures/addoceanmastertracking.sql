DELIMITER //
CREATE PROCEDURE addoceanmastertracking(IN pmasterid INT, IN peventname VARCHAR(150), IN pstatus VARCHAR(100))
BEGIN
  -- A master's tracking event (Info's change-status link, the start page): logged, and the master's status becomes the event.
  INSERT INTO oceanmastertracking (oceanmasterid, eventname, eventstatus) VALUES (pmasterid, IFNULL(peventname, ''), pstatus);
  UPDATE oceanmasters SET Status = peventname WHERE oceanmasterid = pmasterid;
END //
DELIMITER ;
