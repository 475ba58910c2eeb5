CREATE TABLE employeepositions (
  employeepositionid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  employeeposition VARCHAR(100) NOT NULL,
  DeliveryClerk TINYINT(1) NOT NULL DEFAULT 0,
  ReleaseClerk TINYINT(1) NOT NULL DEFAULT 0
);
