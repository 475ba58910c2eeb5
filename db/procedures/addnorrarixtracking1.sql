DELIMITER //
CREATE PROCEDURE addnorrarixtracking1(IN pnorrarixid INT, IN peventname VARCHAR(150), IN peventstatus VARCHAR(100), IN plocation VARCHAR(150),
  IN ptrackingdate DATETIME, IN ptrackingdetails VARCHAR(500), IN pUserID INT)
BEGIN
  -- An event that a user adds to a house's tracking (Add/Edit Tracking). Declared for addnorrarixtracking1's parameters;
  -- addnorrarixtracking2 (no caller) sends no pUserID and an output pinside, which one procedure cannot serve as well.
  -- The table keeps no location, so plocation is taken and not stored.
  INSERT INTO norrarixtracking (norrarixid, eventname, eventstatus, trackingdate, details, userid)
  VALUES (pnorrarixid, IFNULL(peventname, ''), peventstatus, IFNULL(ptrackingdate, NOW()), ptrackingdetails, IFNULL(pUserID, 0));
END //
DELIMITER ;
