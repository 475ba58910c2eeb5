CREATE TABLE employeeprofessions (
  QualificationID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  employeeid INT NOT NULL DEFAULT 0,
  Institution VARCHAR(200) NOT NULL DEFAULT '',
  QualificationDateFrom DATE NULL,
  QualificationDate DATE NULL,
  Qualification VARCHAR(200) NOT NULL DEFAULT '',
  QualificationPIN VARCHAR(100) NOT NULL DEFAULT ''
);
