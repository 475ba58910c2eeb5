CREATE TABLE hractivities (
  activityid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  activity VARCHAR(100) NOT NULL,
  activitydescription VARCHAR(500) NOT NULL DEFAULT ''
);
