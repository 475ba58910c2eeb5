DELIMITER //
CREATE PROCEDURE addhr_reminder(IN pVenue VARCHAR(150), IN pReminderTypeID INT, IN pNextReminderDate DATE, IN pLastRenewedDate DATE, IN pDetails VARCHAR(1000), IN pAssetID INT, OUT pReminderID INT)
BEGIN
  INSERT INTO hr_reminders (venue, hr_remindertypeid, NextReminderDate, ReminderDate, ReminderDetails, AssetID)
  VALUES (IFNULL(pVenue, ''), pReminderTypeID, pNextReminderDate, pLastRenewedDate, IFNULL(pDetails, ''), IFNULL(pAssetID, 0));
  SET pReminderID = LAST_INSERT_ID();
END //
DELIMITER ;
