DELIMITER //
-- An activity the log book offers, of one of the activity types.
CREATE PROCEDURE addlogactivity(IN pactivity VARCHAR(255), IN pactivitytype VARCHAR(100))
BEGIN
  INSERT INTO log_activities (activity, activitytype) VALUES (pactivity, IFNULL(pactivitytype, ''));
END //
DELIMITER ;
