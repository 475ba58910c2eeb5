-- The customs declarations of a warehouse package (UIExWarehousing): the master document that brought it into the
-- warehouse (MasterDocument = 1) and the removals from it, whose quantity comes off the package's quantity left.
CREATE TABLE declarationitems (
  DeclarationItemid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PackageID INT NOT NULL DEFAULT 0,
  MasterDocument TINYINT(1) NOT NULL DEFAULT 0,
  DeclarationDate DATE NULL,
  CPC VARCHAR(20) NOT NULL DEFAULT '',
  ReferenceNo VARCHAR(100) NOT NULL DEFAULT '',
  Declarationnumber VARCHAR(100) NOT NULL DEFAULT '',
  Quantity INT NOT NULL DEFAULT 0,
  GrossWeight DECIMAL(16,3) NOT NULL DEFAULT 0,
  NetWeight DECIMAL(16,3) NOT NULL DEFAULT 0,
  SuppUnit DECIMAL(16,3) NOT NULL DEFAULT 0,
  FOB DECIMAL(16,2) NOT NULL DEFAULT 0,
  Freight DECIMAL(16,2) NOT NULL DEFAULT 0,
  Insurance DECIMAL(16,2) NOT NULL DEFAULT 0,
  CIF DECIMAL(16,2) NOT NULL DEFAULT 0,
  VAT DECIMAL(16,2) NOT NULL DEFAULT 0,
  NHIL DECIMAL(16,2) NOT NULL DEFAULT 0,
  Duty DECIMAL(16,2) NOT NULL DEFAULT 0,
  ExchangeRate DECIMAL(16,6) NOT NULL DEFAULT 0,
  UserID INT NOT NULL DEFAULT 0,
  stamp DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);
