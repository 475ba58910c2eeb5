DELIMITER //
CREATE PROCEDURE deletecompanyhr_reminder(IN phr_reminderid INT)
BEGIN
  DELETE FROM hr_reminders WHERE hr_reminderid = phr_reminderid;
END //
DELIMITER ;
