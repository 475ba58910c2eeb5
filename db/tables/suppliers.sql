CREATE TABLE suppliers (
  SupplierId INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Suppliername VARCHAR(150) NOT NULL,
  Supplieraddress VARCHAR(255) NOT NULL DEFAULT '',
  Suppliercity VARCHAR(100) NOT NULL DEFAULT '',
  Supplieremail VARCHAR(150) NULL,
  Supplierphone VARCHAR(100) NOT NULL DEFAULT '',
  Supplierfax VARCHAR(100) NULL,
  Suppliercountry VARCHAR(100) NOT NULL DEFAULT '',
  SupplierType VARCHAR(50) NOT NULL DEFAULT ''
);
