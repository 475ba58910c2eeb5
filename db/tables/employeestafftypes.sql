CREATE TABLE employeestafftypes (
  employeeStaffTypeid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  employeeStaffType VARCHAR(100) NOT NULL
);
