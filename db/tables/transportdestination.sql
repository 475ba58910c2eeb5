CREATE TABLE transportdestination (
  transportdestinationID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  transportdestination VARCHAR(150) NOT NULL,
  DestinationRate DECIMAL(16,2) NOT NULL DEFAULT 0,
  Destination40Rate DECIMAL(16,2) NOT NULL DEFAULT 0
);
