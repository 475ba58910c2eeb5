DELIMITER //
CREATE PROCEDURE deletenorrarixtracking(IN phouseid INT, IN peventname VARCHAR(150))
BEGIN
  -- Removes a house's event, named by house id and event name as the screen shows it.
  DELETE FROM norrarixtracking WHERE norrarixid = phouseid AND eventname = peventname;
END //
DELIMITER ;
