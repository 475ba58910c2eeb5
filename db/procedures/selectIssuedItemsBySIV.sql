DELIMITER //
CREATE PROCEDURE selectIssuedItemsBySIV(IN pSIV VARCHAR(50))
BEGIN
  SELECT t.ItemTransferid ItemTransferID, t.quantity * t.IssueCostPrice Issueamount, t.ProductItemID productitemid, IFNULL(p.chargename, '') chargename,
    IFNULL(u.chargeunitmeasure, '') chargeunitmeasure, IFNULL(i.Qty, 0) StoreQty, IFNULL(c.itemcategoryname, '') ItemCategoryName, t.IssueCostPrice,
    t.quantity QtyIssueD
  FROM stockissuedetails t
    LEFT JOIN productitems p ON p.ProductItemID = t.ProductItemID
    LEFT JOIN chargeunitmeasures u ON u.chargeunitmeasureid = p.UnitMeasureId
    LEFT JOIN itemcategories c ON c.itemcategoryid = p.CategoryID
    LEFT JOIN inventory i ON i.ProductItemID = t.ProductItemID AND i.StoreID = t.StoreID
  WHERE t.SIV = pSIV
  ORDER BY t.ItemTransferid;
END //
DELIMITER ;
