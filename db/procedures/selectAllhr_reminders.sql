DELIMITER //
CREATE PROCEDURE selectAllhr_reminders()
BEGIN
  SELECT r.hr_reminderid, r.venue, r.hr_remindertypeid, IFNULL(a.activity, '') Activity, r.NextReminderDate, r.ReminderDate,
    r.ReminderDetails, r.lastRenewedBy
  FROM hr_reminders r LEFT JOIN hractivities a ON a.activityid = r.hr_remindertypeid
  ORDER BY r.NextReminderDate;
END //
DELIMITER ;
