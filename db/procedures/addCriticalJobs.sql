DELIMITER //
CREATE PROCEDURE addCriticalJobs(IN pNorrarixID INT)
BEGIN
  -- Marks a house critical; the tracking lists colour its row.
  UPDATE norrarix SET Critical = 1 WHERE norrarixid = pNorrarixID;
END //
DELIMITER ;
