CREATE TABLE `companysoftwareuse` (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  softwareuse VARCHAR(255) NULL
);
