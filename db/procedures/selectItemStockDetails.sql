DELIMITER //
CREATE PROCEDURE selectItemStockDetails(IN pChargeID INT)
BEGIN
  -- an item with what the stores hold of it, as selectItemStockByRequestNo gives a request's items
  SELECT p.ProductItemID productitemid, p.chargename, IFNULL(u.chargeunitmeasure, '') chargeunitmeasure, IFNULL(c.itemcategoryname, '') ItemCategoryName,
    IFNULL(st.Qty, 0) StoreQty, IFNULL(st.costPrice, p.CostPrice) CostPrice, 0 QtyToIssue
  FROM productitems p
    LEFT JOIN chargeunitmeasures u ON u.chargeunitmeasureid = p.UnitMeasureId
    LEFT JOIN itemcategories c ON c.itemcategoryid = p.CategoryID
    LEFT JOIN (SELECT ProductItemID, SUM(Qty) Qty, MAX(costPrice) costPrice FROM inventory GROUP BY ProductItemID) st ON st.ProductItemID = p.ProductItemID
  WHERE p.ProductItemID = pChargeID;
END //
DELIMITER ;
