CREATE TABLE oceanmastertracking (
  mastertrackingid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  oceanmasterid INT NOT NULL DEFAULT 0,
  eventname VARCHAR(150) NOT NULL DEFAULT '',
  eventstatus VARCHAR(100) NULL,
  mastertrackingdate DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  details VARCHAR(500) NULL,
  userid INT NOT NULL DEFAULT 0
);
