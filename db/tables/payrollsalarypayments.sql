CREATE TABLE payrollsalarypayments (
  employeepayid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  employeeid INT NOT NULL DEFAULT 0,
  salarydate DATE NULL,
  salaryamountdue DECIMAL(16,2) NOT NULL DEFAULT 0,
  salaryamountpaid DECIMAL(16,2) NOT NULL DEFAULT 0,
  salarybalance DECIMAL(16,2) NOT NULL DEFAULT 0,
  datepaid DATE NULL,
  chequenumber VARCHAR(50) NOT NULL DEFAULT '',
  paymentmode VARCHAR(50) NOT NULL DEFAULT '',
  userid INT NOT NULL DEFAULT 0,
  bankid INT NOT NULL DEFAULT 0,
  CrAccountID INT NOT NULL DEFAULT 0,
  CrAccountItemID INT NOT NULL DEFAULT 0,
  CrAccountType VARCHAR(50) NOT NULL DEFAULT '',
  AccountName VARCHAR(150) NOT NULL DEFAULT ''
);
