DELIMITER //
CREATE PROCEDURE deletelogactivity(IN plogactivityid INT)
BEGIN
  DELETE FROM log_activities WHERE activityid = plogactivityid;
END //
DELIMITER ;
