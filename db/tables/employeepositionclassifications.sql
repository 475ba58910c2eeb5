CREATE TABLE employeepositionclassifications (
  positionclassificationid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  positionclassificationname VARCHAR(150) NOT NULL,
  paygradeid INT NOT NULL DEFAULT 0,
  salary DECIMAL(14,2) NOT NULL DEFAULT 0
);
