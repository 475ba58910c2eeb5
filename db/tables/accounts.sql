CREATE TABLE accounts (
  accountid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  accountcategoryid INT NOT NULL DEFAULT 0,
  accountType VARCHAR(50) NOT NULL DEFAULT '',
  subaccountType VARCHAR(50) NOT NULL DEFAULT '',
  accountName VARCHAR(150) NOT NULL,
  accountBalance DECIMAL(16,2) NOT NULL DEFAULT 0,
  CurrencyID INT NOT NULL DEFAULT 0,
  AccountNumber VARCHAR(50) NOT NULL DEFAULT '',
  AccountDescription VARCHAR(255) NOT NULL DEFAULT ''
);
-- The freight liability: the freight money that receipts (addfreightpaymentNew) and admin fees (addFreightprocessingclientpayment)
-- bring into the freight cash and bank accounts is held for the lines and principals (and the office) and is credited here;
-- the line and principal payments (addLinefreightpayment, addPrincipalfreightpayment) debit it. No screen names this account
-- (the freight screens pick only the cash or bank side), so it ships as this one row, found by its sub-account type and name.
INSERT INTO accounts (accountcategoryid, accountType, subaccountType, accountName, AccountDescription)
VALUES (3, 'Liability', 'Freight', 'Freight Liability', 'Freight held for the lines and principals');
