DELIMITER //
CREATE PROCEDURE selectPOProductItems()
BEGIN
  SELECT p.ProductItemID, p.chargename, p.chargetype, p.TaxTableID, IFNULL(um.chargeunitmeasure, '') chargeunitmeasure,
    p.accountItemID accountItemId, IFNULL(ai.accountItemName, '') accountItemName, p.accountID accountid, IFNULL(a.accountName, '') accountName,
    IFNULL(a.accountType, '') accountType, IFNULL(a.accountcategoryid, 0) accountCategoryId, p.CType, p.CostPrice, p.Qty
  FROM productitems p
    LEFT JOIN chargeunitmeasures um ON um.chargeunitmeasureid = p.UnitMeasureId
    LEFT JOIN accountitems ai ON ai.accountItemId = p.accountItemID
    LEFT JOIN accounts a ON a.accountid = p.accountID
  WHERE p.InActive = 0
  ORDER BY p.chargename;
END //
DELIMITER ;
