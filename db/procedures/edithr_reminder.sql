DELIMITER //
CREATE PROCEDURE edithr_reminder(IN pReminderID INT, IN pVenue VARCHAR(150), IN premindertypeid INT, IN pNextReminderDate DATE, IN pAssetID INT, IN pDetails VARCHAR(1000), IN pItemFinished SMALLINT, IN pLastRenewedDate DATE)
BEGIN
  UPDATE hr_reminders SET venue = IFNULL(pVenue, ''), hr_remindertypeid = premindertypeid, NextReminderDate = pNextReminderDate,
    AssetID = IFNULL(pAssetID, 0), ReminderDetails = IFNULL(pDetails, ''), Closed = pItemFinished, ReminderDate = pLastRenewedDate
  WHERE hr_reminderid = pReminderID;
END //
DELIMITER ;
