CREATE TABLE acc_subaccountcategories (
  SubaccountCategoryId INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  SubaccountCategoryName VARCHAR(150) NOT NULL,
  accountCategoryId INT NULL
);
