CREATE TABLE acc_accountcategories (
  accountcategoryid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  accountCategoryName VARCHAR(150) NOT NULL
);
