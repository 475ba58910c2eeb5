CREATE TABLE payrollempbankbranches (
  empbankbranchid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  branchname VARCHAR(150) NOT NULL,
  empbankid INT NOT NULL,
  BranchCode VARCHAR(50) NOT NULL DEFAULT ''
);
