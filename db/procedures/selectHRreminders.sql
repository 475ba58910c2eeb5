DELIMITER //
CREATE PROCEDURE selectHRreminders(IN pEmployeeID INT, IN pDeptID INT)
BEGIN
  -- The open HR reminders with their activity and asset, for the start page's announcements.
  SELECT r.hr_reminderid HrReminderID, r.venue, r.hr_remindertypeid ActivityID, IFNULL(a.activity, '') Activity,
    IFNULL(r.NextReminderDate, CURDATE()) NextReminderDate, IFNULL(r.ReminderDate, CURDATE()) ReminderDate, r.ReminderDetails, r.Closed,
    r.AssetID, IFNULL(f.Description, '') Description
  FROM hr_reminders r
    LEFT JOIN hractivities a ON a.activityid = r.hr_remindertypeid
    LEFT JOIN fixedassets f ON f.assetID = r.AssetID
  WHERE r.Closed = 0
  ORDER BY r.NextReminderDate;
END //
DELIMITER ;
