DELIMITER //
-- A transport log book activity, with its type (the types offered are those of the activities kept).
CREATE PROCEDURE addlogactivity(IN pactivity VARCHAR(255), IN pactivitytype VARCHAR(100))
BEGIN
  INSERT INTO log_activities (activity, activitytype) VALUES (pactivity, IFNULL(pactivitytype, ''));
END //
DELIMITER ;
