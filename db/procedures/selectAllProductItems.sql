DELIMITER //
CREATE PROCEDURE selectAllProductItems()
BEGIN
  SELECT p.ProductItemID, p.chargename, p.chargetype, p.TaxTableID taxTableID, IFNULL(tt.TaxTableName, '') taxTableName,
    IFNULL(um.chargeunitmeasure, '') chargeunitmeasure, p.accountItemID accountItemId, IFNULL(ai.accountItemName, '') accountItemName,
    p.accountID accountid, IFNULL(a.accountName, '') accountName, IFNULL(a.accountType, '') accountType, IFNULL(a.accountcategoryid, 0) accountCategoryId,
    p.CType, p.CostPrice CurCostPrice, p.Qty, p.ProductCode, p.ReorderLevel, p.CategoryID, IFNULL(ic.itemcategoryname, '') ItemCategoryName,
    p.ExtraDescriptionID, IFNULL(x.ExtraDescription, '') ExtraDescription
  FROM productitems p
    LEFT JOIN taxtables tt ON tt.TaxTableID = p.TaxTableID
    LEFT JOIN chargeunitmeasures um ON um.chargeunitmeasureid = p.UnitMeasureId
    LEFT JOIN accountitems ai ON ai.accountItemId = p.accountItemID
    LEFT JOIN accounts a ON a.accountid = p.accountID
    LEFT JOIN itemcategories ic ON ic.itemcategoryid = p.CategoryID
    LEFT JOIN chargeextradescriptions x ON x.ExtraDescriptionID = p.ExtraDescriptionID
  ORDER BY p.chargename;
END //
DELIMITER ;
