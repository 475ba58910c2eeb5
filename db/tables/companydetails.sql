CREATE TABLE companydetails (
  companyId INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  companyname VARCHAR(200) NOT NULL DEFAULT '',
  companyaddress VARCHAR(255) NOT NULL DEFAULT '',
  companycity VARCHAR(100) NOT NULL DEFAULT '',
  companyemail VARCHAR(150) NOT NULL DEFAULT '',
  companyphone VARCHAR(50) NOT NULL DEFAULT '',
  companyfax VARCHAR(50) NOT NULL DEFAULT '',
  companycountry VARCHAR(100) NOT NULL DEFAULT '',
  logo LONGBLOB NULL,
  BankAccount VARCHAR(100) NOT NULL DEFAULT '',
  BankName VARCHAR(100) NOT NULL DEFAULT '',
  ssno VARCHAR(50) NULL,
  taxNo VARCHAR(50) NOT NULL DEFAULT '',
  TaxFileNo VARCHAR(50) NOT NULL DEFAULT '',
  SSFileNo VARCHAR(50) NOT NULL DEFAULT '',
  VATReg VARCHAR(50) NOT NULL DEFAULT '',
  Tier2No VARCHAR(50) NOT NULL DEFAULT '',
  GPSCode VARCHAR(50) NOT NULL DEFAULT '',
  NoSpaceInvoiceNumber TINYINT(1) NOT NULL DEFAULT 0,
  SendEmailAlerts TINYINT(1) NOT NULL DEFAULT 0,
  MatchJobInvoiceNumber TINYINT(1) NOT NULL DEFAULT 0
);
-- The company's one row, whose details the Company Details screen (UICompany) shows and saves; no screen makes it.
INSERT INTO companydetails (companyId, logo) VALUES (1, '');
