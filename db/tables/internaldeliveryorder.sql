-- Who collected a house's cargo against its delivery order letter (name and ID shown), one row a house; read back by
-- internaldeliveryorder.selectInternaldeliveryorder.
CREATE TABLE internaldeliveryorder (
  InternalDOID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  norrarixID INT NOT NULL DEFAULT 0,
  recipientName VARCHAR(150) NOT NULL DEFAULT '',
  IDType VARCHAR(50) NOT NULL DEFAULT '',
  IDNumber VARCHAR(50) NOT NULL DEFAULT '',
  userid INT NOT NULL DEFAULT 0,
  IDODate DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);
