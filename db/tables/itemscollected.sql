-- Each collection of a quantity of a package's item (EditItemCollected), with the employee who ordered it; the item's
-- own quantitycollected is their sum.
CREATE TABLE itemscollected (
  collectedID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  itemid INT NOT NULL DEFAULT 0,
  quantitycollected INT NOT NULL DEFAULT 0,
  lastdatecollected DATETIME NULL,
  employeeid INT NOT NULL DEFAULT 0
);
