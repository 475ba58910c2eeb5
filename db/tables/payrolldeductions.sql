CREATE TABLE payrolldeductions (
  deductionid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  deductionname VARCHAR(150) NOT NULL,
  cummulative TINYINT(1) NOT NULL DEFAULT 0
);
