DELIMITER //
CREATE PROCEDURE presentmastertracking(IN pmasterid INT)
BEGIN
  -- The latest tracking event of a master bill of lading.
  SELECT eventname, eventstatus, mastertrackingdate FROM oceanmastertracking WHERE oceanmasterid = pmasterid ORDER BY mastertrackingdate DESC, mastertrackingid DESC LIMIT 1;
END //
DELIMITER ;
