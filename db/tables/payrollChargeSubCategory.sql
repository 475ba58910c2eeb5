CREATE TABLE payrollChargeSubCategory (
  ChargeSubCategoryId INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ChargeSubCategoryname VARCHAR(100) NOT NULL,
  ChargeCategoryid INT NOT NULL
);
