CREATE TABLE payrollemployeecontributions (
  employeeid INT NOT NULL,
  contributionid INT NOT NULL,
  EmployeeAmount DECIMAL(16,2) NOT NULL DEFAULT 0,
  EmployerAmount DECIMAL(16,2) NOT NULL DEFAULT 0,
  variation VARCHAR(20) NOT NULL DEFAULT '',
  PRIMARY KEY (employeeid, contributionid)
);
