CREATE TABLE transportdestination (
  transportdestinationID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  transportdestination VARCHAR(150) NOT NULL
);
