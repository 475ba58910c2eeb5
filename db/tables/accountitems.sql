CREATE TABLE accountitems (
  accountItemId INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  accountid INT NOT NULL DEFAULT 0,
  accountItemName VARCHAR(150) NOT NULL,
  accountItemType VARCHAR(50) NOT NULL DEFAULT '',
  accountItemBalance DECIMAL(16,2) NOT NULL DEFAULT 0,
  AccountItemDescription VARCHAR(255) NOT NULL DEFAULT ''
);
