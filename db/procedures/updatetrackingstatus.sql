DELIMITER //
CREATE PROCEDURE updatetrackingstatus(IN pnorrarixid INT, IN peventstatus VARCHAR(50))
BEGIN
  -- A house's tracking status (the stage whose page lists it).
  UPDATE norrarix SET trackingstatus = IFNULL(peventstatus, trackingstatus) WHERE norrarixid = pnorrarixid;
END //
DELIMITER ;
