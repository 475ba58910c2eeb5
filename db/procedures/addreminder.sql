DELIMITER //
CREATE PROCEDURE addreminder(IN preminderDetails VARCHAR(1000), IN preminderDate DATETIME, IN puserid INT)
BEGIN
  INSERT INTO reminders (reminderDetails, reminderDate, userid) VALUES (preminderDetails, preminderDate, puserid);
  SELECT reminderid, reminderDetails, reminderStatus, reminderDate, reminderStamp FROM reminders WHERE reminderid = LAST_INSERT_ID();
END
 //
DELIMITER ;
