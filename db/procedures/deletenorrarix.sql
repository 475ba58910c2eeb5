DELIMITER //
CREATE PROCEDURE deletenorrarix(IN pnorrarixid INT)
BEGIN
  -- A house bill of lading with its tracking.
  DELETE FROM norrarixtracking WHERE norrarixid = pnorrarixid;
  DELETE FROM houseshippers WHERE houseid = pnorrarixid;
  DELETE FROM norrarix WHERE norrarixid = pnorrarixid;
END //
DELIMITER ;
