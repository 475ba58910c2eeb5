CREATE TABLE chargecategories (
  ChargeCategoryid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ChargeCategoryName VARCHAR(100) NOT NULL
);
