DELIMITER //
CREATE PROCEDURE editchargeNew(IN pchargeid INT, IN ptype VARCHAR(20), IN pname VARCHAR(150), IN ptaxable SMALLINT, IN poldname VARCHAR(150), IN ptaxTableID INT, IN pchargerate DECIMAL(16,2), IN prateCurrencyid INT, IN pwht DECIMAL(8,4), IN pAccountId INT, IN paccountItemId INT, IN PUnit VARCHAR(50), IN pBillableAccountId INT, IN pBillableaccountItemId INT, IN pBillable TINYINT(1), IN pCategoryId INT)
BEGIN
  UPDATE charges SET chargetype = ptype, chargename = pname, taxable = ptaxable, TaxtableID = ptaxTableID, rate = pchargerate,
    freightcurrencyid = prateCurrencyid, wht = pwht, accountID = pAccountId, accountItemID = paccountItemId, UnitMeasure = IFNULL(PUnit, ''),
    BillaccountId = pBillableAccountId, BillaccountItemId = pBillableaccountItemId, Billable = pBillable, CategoryId = pCategoryId
  WHERE chargeid = pchargeid;
END //
DELIMITER ;
