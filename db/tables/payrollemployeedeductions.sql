CREATE TABLE payrollemployeedeductions (
  employeeid INT NOT NULL,
  deductionid INT NOT NULL,
  deductionamount DECIMAL(16,2) NOT NULL DEFAULT 0,
  variation VARCHAR(20) NOT NULL DEFAULT '',
  PRIMARY KEY (employeeid, deductionid)
);
