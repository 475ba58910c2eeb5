DELIMITER //
CREATE PROCEDURE editnorrarixtracking(IN pnorrarixid INT, IN peventname VARCHAR(150), IN peventstatus VARCHAR(100), IN ptrackingdate DATETIME, IN pdetails VARCHAR(500))
BEGIN
  -- The screen names a house's event by house id and event name (no tracking id): those rows take the new status, date and details.
  UPDATE norrarixtracking SET eventstatus = peventstatus, trackingdate = IFNULL(ptrackingdate, trackingdate), details = pdetails
  WHERE norrarixid = pnorrarixid AND eventname = peventname;
END //
DELIMITER ;
