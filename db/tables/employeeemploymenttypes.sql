CREATE TABLE employeeemploymenttypes (
  employeeEmploymentTypeid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  employeeEmploymentType VARCHAR(100) NOT NULL
);
