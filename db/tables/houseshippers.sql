CREATE TABLE houseshippers (
  houseshipperid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  houseid INT NOT NULL DEFAULT 0,
  agentid INT NOT NULL DEFAULT 0,
  KEY (houseid)
);
