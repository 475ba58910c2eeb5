DELIMITER //
CREATE PROCEDURE addchargesNew(IN pname VARCHAR(150), IN ptype VARCHAR(20), IN ptaxable SMALLINT, IN ptaxTableID INT, IN pchargerate DECIMAL(16,2), IN prateCurrencyid INT, IN pwht DECIMAL(8,4), IN pAccountId INT, IN paccountItemId INT, IN PUnit VARCHAR(50), IN pBillableAccountId INT, IN pBillableaccountItemId INT, IN pBillable TINYINT(1), IN pCategoryId INT)
BEGIN
  INSERT INTO charges (chargename, chargetype, taxable, TaxtableID, rate, freightcurrencyid, wht, accountID, accountItemID, UnitMeasure, BillaccountId, BillaccountItemId, Billable, CategoryId)
  VALUES (pname, ptype, ptaxable, ptaxTableID, pchargerate, prateCurrencyid, pwht, pAccountId, paccountItemId, IFNULL(PUnit, ''), pBillableAccountId, pBillableaccountItemId, pBillable, pCategoryId);
END //
DELIMITER ;
