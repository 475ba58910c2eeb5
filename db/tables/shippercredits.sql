CREATE TABLE shippercredits (
  shippercreditid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  masterid INT NOT NULL DEFAULT 0,
  shippingagentid INT NOT NULL DEFAULT 0,
  credit DECIMAL(16,2) NOT NULL DEFAULT 0
);
