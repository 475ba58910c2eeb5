-- Houses saved as temporary jobs (UINewFreight's Temp. Job box): money taken for a job still to come.
CREATE TABLE temporaryjobs (
  TemporaryID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  houseID INT NOT NULL,
  stamp DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);
