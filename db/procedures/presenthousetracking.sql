DELIMITER //
CREATE PROCEDURE presenthousetracking(IN phouseid INT)
BEGIN
  -- The latest tracking event of a house bill of lading.
  SELECT eventname, eventstatus, trackingdate FROM norrarixtracking WHERE norrarixid = phouseid ORDER BY trackingdate DESC, trackingid DESC LIMIT 1;
END //
DELIMITER ;
