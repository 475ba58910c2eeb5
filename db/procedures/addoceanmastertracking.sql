DELIMITER //
CREATE PROCEDURE addoceanmastertracking(IN pmasterid INT, IN peventname VARCHAR(150), IN pstatus VARCHAR(100))
BEGIN
  -- an event of a master BL (the start page's Discharged / Loaded and Transferred to Terminal, the
  -- resource centre's status link); the event's name becomes the master's status, which both screens
  -- show and test ('Discharged / Loaded', 'Transferred', 'Unstuffed')
  INSERT INTO oceanmastertracking (oceanmasterid, eventname, eventstatus) VALUES (pmasterid, IFNULL(peventname, ''), pstatus);
  UPDATE oceanmasters SET Status = peventname WHERE oceanmasterid = pmasterid;
END //
DELIMITER ;
