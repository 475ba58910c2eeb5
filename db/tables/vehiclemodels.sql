CREATE TABLE vehiclemodels (
  vehiclemodelid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vehiclemodel VARCHAR(100) NOT NULL,
  vehiclenameid INT NOT NULL
);
