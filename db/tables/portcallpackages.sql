CREATE TABLE portcallpackages (
  PortCallID INT NOT NULL,
  packageid INT NOT NULL,
  TonnageDeclared DECIMAL(14,3) NOT NULL DEFAULT 0,
  TonnageDischarged DECIMAL(14,3) NOT NULL DEFAULT 0,
  TonnageDifference DECIMAL(14,3) NOT NULL DEFAULT 0,
  QuantityDeclared INT NOT NULL DEFAULT 0,
  QuantityDischarged INT NOT NULL DEFAULT 0,
  QuantityDifference INT NOT NULL DEFAULT 0,
  Shortages INT NOT NULL DEFAULT 0,
  DateDischarged DATETIME NULL,
  EstimateID INT NOT NULL DEFAULT 0,
  InvoiceID INT NOT NULL DEFAULT 0,
  userid INT NOT NULL DEFAULT 0,
  PRIMARY KEY (PortCallID, packageid)
);
