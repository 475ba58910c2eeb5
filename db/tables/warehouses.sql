CREATE TABLE warehouses (
  warehouseid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  warehousename VARCHAR(150) NOT NULL,
  warehouseAddress VARCHAR(255) NOT NULL DEFAULT '',
  warehouseCity VARCHAR(100) NOT NULL DEFAULT '',
  employeeid INT NOT NULL DEFAULT 0
);
