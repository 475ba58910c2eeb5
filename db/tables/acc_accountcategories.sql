CREATE TABLE acc_accountcategories (
  accountcategoryid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  accountCategoryName VARCHAR(150) NOT NULL
);
-- No screen adds categories (UIAccountCategorySetup has no button): the chart's groups, picked on the Accounts screen.
-- 'Current Assets' is the group whose accounts pay and receive money (SelectCurrentAssetsAccount and its neighbours).
INSERT INTO acc_accountcategories (accountcategoryid, accountCategoryName) VALUES
  (1, 'Current Assets'), (2, 'Fixed Assets'), (3, 'Liabilities'), (4, 'Equity'), (5, 'Income'), (6, 'Expenses');
