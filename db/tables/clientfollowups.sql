CREATE TABLE clientfollowups (
  followupid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  contactDate DATE NULL,
  contactpersonid INT NOT NULL DEFAULT 0,
  clientid INT NOT NULL DEFAULT 0,
  NextContactDate DATE NULL,
  employeeid INT NOT NULL DEFAULT 0,
  Response TEXT NULL,
  Purpose VARCHAR(500) NOT NULL DEFAULT '',
  AppointmentTime VARCHAR(50) NOT NULL DEFAULT '',
  Done TINYINT(1) NOT NULL DEFAULT 0
);
