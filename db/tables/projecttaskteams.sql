CREATE TABLE projecttaskteams (
  projecttaskteamid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  projecttaskid INT NOT NULL DEFAULT 0,
  employeeid INT NOT NULL DEFAULT 0
);
