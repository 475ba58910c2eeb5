CREATE TABLE documentshouse (
  housedocid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  houseid INT NOT NULL,
  housedocname VARCHAR(200) NOT NULL DEFAULT '',
  housedoctype VARCHAR(100) NOT NULL DEFAULT '',
  housedocimage LONGBLOB NULL,
  housedocdate DATE NULL,
  userid INT NOT NULL DEFAULT 0,
  housedocstamp DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  housedocdescription VARCHAR(500) NOT NULL DEFAULT '',
  housedocnumber VARCHAR(100) NOT NULL DEFAULT '',
  DocFileExtension VARCHAR(20) NOT NULL DEFAULT ''
);
