DELIMITER //
CREATE PROCEDURE selectNoOfRemindersNotSeen(IN pUserID INT)
BEGIN
  SELECT COUNT(re.reminderid) notseen
  FROM reminders_employees re INNER JOIN reminders r ON r.reminderid = re.reminderid
  WHERE re.employeeid = pUserID AND re.seen = 0 AND r.reminderDate <= NOW();
END //
DELIMITER ;
