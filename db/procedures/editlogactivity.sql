DELIMITER //
CREATE PROCEDURE editlogactivity(IN pactivityid INT, IN pactivity VARCHAR(255), IN pactivitytype VARCHAR(100))
BEGIN
  UPDATE log_activities SET activity = pactivity, activitytype = IFNULL(pactivitytype, '') WHERE activityid = pactivityid;
END //
DELIMITER ;
