CREATE TABLE packageexportdestination (
  destinationid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  destination VARCHAR(150) NOT NULL
);
