CREATE TABLE payrollemployeeallowances (
  employeeid INT NOT NULL,
  allowanceid INT NOT NULL,
  allowanceamount DECIMAL(16,2) NOT NULL DEFAULT 0,
  allowancestatus VARCHAR(20) NOT NULL DEFAULT 'ACTIVE',
  recurrent TINYINT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (employeeid, allowanceid)
);
