DELIMITER //
CREATE PROCEDURE ResetMasterTrack(IN pmasterid INT)
BEGIN
  -- Deletes a master's tracking events; the master stands Expected again.
  DELETE FROM oceanmastertracking WHERE oceanmasterid = pmasterid;
  UPDATE oceanmasters SET Status = 'Expected' WHERE oceanmasterid = pmasterid;
END //
DELIMITER ;
