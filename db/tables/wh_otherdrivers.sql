CREATE TABLE wh_otherdrivers (
  driverid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vehiclenumber VARCHAR(50) NOT NULL DEFAULT '',
  drivername VARCHAR(150) NOT NULL,
  licensenumber VARCHAR(50) NOT NULL DEFAULT ''
);
