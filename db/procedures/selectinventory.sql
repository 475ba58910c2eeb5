DELIMITER //
CREATE PROCEDURE selectinventory()
BEGIN
  SELECT i.inventoryID, i.costPrice, i.Qty, i.ProductItemID, IFNULL(p.chargename, '') chargename, IFNULL(p.ProductCode, '') ProductCode,
    IFNULL(p.ReorderLevel, 0) ReorderLevel, IFNULL(c.itemcategoryname, '') ItemCategoryName, IFNULL(l.locationname, '') locationname,
    IFNULL(s.Suppliername, '') Suppliername, IFNULL(i.LastStockDate, DATE('2001-01-01')) LastStockDate, i.AvgMthlyIssue, i.MaxStockQty
  FROM inventory i
    LEFT JOIN productitems p ON p.ProductItemID = i.ProductItemID
    LEFT JOIN itemcategories c ON c.itemcategoryid = p.CategoryID
    LEFT JOIN payrolllocations l ON l.locationid = i.StoreID
    LEFT JOIN suppliers s ON s.SupplierId = i.SupplierID
  ORDER BY p.chargename, l.locationname;
END //
DELIMITER ;
