DELIMITER //
CREATE PROCEDURE EditProductItem(IN pProductItemID INT, IN poldname VARCHAR(150), IN pname VARCHAR(150), IN ptype VARCHAR(20), IN ptaxTableID INT, IN pchargerate DECIMAL(16,2), IN prateCurrencyid INT, IN pCPCurrencyid INT, IN pwht DECIMAL(8,4), IN pUnitMeasureId INT, IN pAccountId INT, IN paccountItemId INT, IN pChargetype VARCHAR(30), IN pQty INT, IN pCostPrice DECIMAL(16,2), IN pProductCode VARCHAR(50), IN pReorderLevel DECIMAL(12,2), IN pReorderLevelForAll TINYINT(1), IN pSaleAccountID INT, IN pCategoryID INT, IN pCostAccountId INT, IN pCostAccountItemId INT, IN pExtraDescriptionID INT)
BEGIN
  UPDATE productitems SET chargename = pname, chargetype = IFNULL(ptype, 'c'), taxTableID = ptaxTableID, rate = pchargerate, rateCurrencyid = prateCurrencyid,
    CPCurrencyid = pCPCurrencyid, wht = pwht, UnitMeasureId = pUnitMeasureId, accountId = pAccountId, accountItemId = paccountItemId, CType = IFNULL(pChargetype, ''),
    Qty = pQty, CostPrice = pCostPrice, ProductCode = IFNULL(pProductCode, ''), ReorderLevel = pReorderLevel, SaleAccountID = pSaleAccountID, CategoryID = pCategoryId,
    CostAccountId = pCostAccountId, CostAccountItemId = pCostAccountItemId, ExtraDescriptionID = pExtraDescriptionID
  WHERE ProductItemID = pProductItemID;
  -- pReorderLevelForAll: the reorder level applies to every item of the category.
  IF pReorderLevelForAll THEN UPDATE productitems SET ReorderLevel = pReorderLevel WHERE CategoryID = pCategoryId; END IF;
END //
DELIMITER ;
