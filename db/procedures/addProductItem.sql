DELIMITER //
CREATE PROCEDURE addProductItem(IN pname VARCHAR(150), IN ptype VARCHAR(20), IN ptaxTableID INT, IN pchargerate DECIMAL(16,2), IN prateCurrencyid INT, IN pCPCurrencyid INT, IN pwht DECIMAL(8,4), IN pUnitMeasureId INT, IN pAccountId INT, IN paccountItemId INT, IN pChargetype VARCHAR(30), IN pQty INT, IN pCostPrice DECIMAL(16,2), IN pProductCode VARCHAR(50), IN pReorderLevel DECIMAL(12,2), IN pReorderLevelForAll TINYINT(1), IN pSaleAccountID INT, IN pCategoryID INT, IN pCostAccountId INT, IN pCostAccountItemId INT, IN pExtraDescriptionID INT)
BEGIN
  INSERT INTO productitems (chargename, chargetype, taxTableID, rate, rateCurrencyid, CPCurrencyid, wht, UnitMeasureId, accountId, accountItemId, CType, Qty, CostPrice,
    ProductCode, ReorderLevel, SaleAccountID, CategoryID, CostAccountId, CostAccountItemId, ExtraDescriptionID)
  VALUES (pname, IFNULL(ptype, 'c'), ptaxTableID, pchargerate, prateCurrencyid, pCPCurrencyid, pwht, pUnitMeasureId, pAccountId, paccountItemId, IFNULL(pChargetype, ''), pQty, pCostPrice,
    IFNULL(pProductCode, ''), pReorderLevel, pSaleAccountID, pCategoryID, pCostAccountId, pCostAccountItemId, pExtraDescriptionID);
END //
DELIMITER ;
