DELIMITER //
CREATE PROCEDURE selectuserreminder(IN puserid INT)
BEGIN
  SELECT r.reminderid, r.reminderDetails, r.reminderStatus, r.reminderDate, r.reminderStamp, re.seen, r.userid senderid, IFNULL(u.fullname, '') sendername
  FROM reminders r
    INNER JOIN reminders_employees re ON re.reminderid = r.reminderid
    LEFT JOIN users u ON u.userid = r.userid
  WHERE re.employeeid = puserid
  ORDER BY r.reminderDate DESC;
END //
DELIMITER ;
