-- The mail settings saved on the Email Settings screen (EmailSettingsModule): each save adds a row, the newest is used.
CREATE TABLE emailsettings (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  smtp_server VARCHAR(150) NOT NULL DEFAULT '',
  smtp_port INT NOT NULL DEFAULT 0,
  smtp_ssl TINYINT(1) NOT NULL DEFAULT 0,
  imap_server VARCHAR(150) NOT NULL DEFAULT '',
  imap_port INT NOT NULL DEFAULT 0,
  imap_ssl TINYINT(1) NOT NULL DEFAULT 0,
  email_username VARCHAR(150) NOT NULL DEFAULT '',
  email_password VARCHAR(150) NOT NULL DEFAULT '',
  emailaddress VARCHAR(150) NOT NULL DEFAULT ''
);
