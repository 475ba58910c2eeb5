CREATE TABLE log_vehiclestickers (
  vehiclestickerid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  companyvehicleID INT NOT NULL,
  stickerid INT NOT NULL,
  expirydate DATE NOT NULL,
  LastRenewedDate DATE NULL,
  Details VARCHAR(255) NOT NULL DEFAULT '',
  LastRenewedBy INT NOT NULL DEFAULT 0,
  ItemFinished SMALLINT NOT NULL DEFAULT 0
);
