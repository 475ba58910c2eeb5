CREATE TABLE vehiclenames (
  vehiclenameid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vehiclename VARCHAR(100) NOT NULL
);
