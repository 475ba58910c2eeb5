CREATE TABLE chargecategories (
  ChargeCategoryid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ChargeCategoryName VARCHAR(100) NOT NULL
);
-- No reachable screen adds charge categories (UIChargeCategory is opened by no code), and a charge needs one:
-- the plainest groups of a forwarder's charges ('WAREHOUSE' is the one selectCompanyWarehouseCharges picks by name).
INSERT INTO chargecategories (ChargeCategoryName) VALUES ('CLEARING'), ('FREIGHT'), ('WAREHOUSE');
