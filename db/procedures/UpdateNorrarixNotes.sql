DELIMITER //
CREATE PROCEDURE UpdateNorrarixNotes(IN pHouseID INT, IN pNotes VARCHAR(255))
BEGIN
  -- A house's memo (Info: Edit Note).
  UPDATE norrarix SET notes = IFNULL(pNotes, '') WHERE norrarixid = pHouseID;
END //
DELIMITER ;
