CREATE TABLE payrollincometaxrates (
  incometaxid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  salaryupto DECIMAL(14,2) NULL,
  incomepercent DECIMAL(8,4) NOT NULL DEFAULT 0
);
