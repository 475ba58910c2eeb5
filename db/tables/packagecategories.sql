CREATE TABLE packagecategories (
  packageCategoryid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  packageCategoryname VARCHAR(100) NOT NULL
);
