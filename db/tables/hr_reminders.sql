CREATE TABLE hr_reminders (
  hr_reminderid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  venue VARCHAR(150) NOT NULL DEFAULT '',
  hr_remindertypeid INT NOT NULL,
  NextReminderDate DATE NULL,
  ReminderDate DATE NULL,
  ReminderDetails VARCHAR(1000) NOT NULL DEFAULT '',
  AssetID INT NOT NULL DEFAULT 0,
  Closed SMALLINT NOT NULL DEFAULT 0,
  lastRenewedBy INT NOT NULL DEFAULT 0
);
