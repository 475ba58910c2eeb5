DELIMITER //
CREATE PROCEDURE editreminder(IN preminderid INT, IN preminderDate DATETIME, IN preminderDetails VARCHAR(1000))
BEGIN
  UPDATE reminders SET reminderDate = preminderDate, reminderDetails = preminderDetails WHERE reminderid = preminderid;
END
 //
DELIMITER ;
