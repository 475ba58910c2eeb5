DELIMITER //
CREATE PROCEDURE selectHRActivityRemindersByID(IN pReminderID INT)
BEGIN
  SELECT r.hr_reminderid HrReminderID, r.venue, r.hr_remindertypeid ActivityID, IFNULL(a.activity, '') Activity, r.NextReminderDate,
    r.ReminderDate, r.ReminderDetails, r.Closed, r.AssetID, '' Description
  FROM hr_reminders r LEFT JOIN hractivities a ON a.activityid = r.hr_remindertypeid
  WHERE r.hr_reminderid = pReminderID;
END //
DELIMITER ;
