CREATE TABLE shippinglines (
  shippinglineid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  shippinglinename VARCHAR(150) NOT NULL,
  shippinglineaddress VARCHAR(255) NOT NULL DEFAULT '',
  shippinglinecity VARCHAR(100) NOT NULL DEFAULT '',
  shippinglineemail VARCHAR(150) NULL,
  shippinglinephone VARCHAR(100) NOT NULL DEFAULT '',
  shippinglinepostcode VARCHAR(50) NULL,
  shippinglinecarriercode VARCHAR(50) NULL,
  shippinglinecountry VARCHAR(100) NOT NULL DEFAULT '',
  CarrierType VARCHAR(20) NOT NULL DEFAULT 'Shipline',
  UserID INT NOT NULL DEFAULT 0,
  DemmurageFreeDays INT NOT NULL DEFAULT 12,
  DemmurageRate DECIMAL(14,2) NOT NULL DEFAULT 0
);
