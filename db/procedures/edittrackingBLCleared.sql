DELIMITER //
CREATE PROCEDURE edittrackingBLCleared(IN pOceanhseid INT, IN pUserID INT)
BEGIN
  -- Clear on the port tracking screen's New BLs page: the house leaves the new BLs (its status becomes CLEARED) and the step is logged.
  UPDATE norrarix SET trackingstatus = 'CLEARED' WHERE norrarixid = pOceanhseid;
  INSERT INTO norrarixtracking (norrarixid, eventname, eventstatus, details, userid) VALUES (pOceanhseid, 'NEW BL', 'CLEARED', '', IFNULL(pUserID, 0));
END //
DELIMITER ;
