CREATE TABLE acc_subaccountcategories (
  SubaccountCategoryId INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  SubaccountCategoryName VARCHAR(150) NOT NULL,
  accountCategoryId INT NULL
);
-- The account items that the screens pick by name (a bank list under 'Checking Account' or 'Savings Account', the
-- cash and petty cash balances): addaccount gives every new account of the category these items.
INSERT INTO acc_subaccountcategories (SubaccountCategoryId, SubaccountCategoryName, accountCategoryId) VALUES
  (1, 'Checking Account', 1), (2, 'Cash', 1), (3, 'Petty Cash', 1), (4, 'Savings Account', 1);
