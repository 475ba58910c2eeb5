DELIMITER //
CREATE PROCEDURE selectInventoryByStoreID(IN pStoreID INT)
BEGIN
  -- what one store holds of each item
  SELECT i.inventoryID, i.costPrice, i.Qty, i.ProductItemID, IFNULL(p.chargename, '') Chargename, IFNULL(p.ProductCode, '') ProductCode,
    IFNULL(p.ReorderLevel, 0) ReorderLevel, IFNULL(c.itemcategoryname, '') ItemCategoryName, IFNULL(l.locationname, '') locationname,
    IFNULL(s.Suppliername, '') Suppliername, IFNULL(i.LastStockDate, DATE('2001-01-01')) LastStockDate
  FROM inventory i
    LEFT JOIN productitems p ON p.ProductItemID = i.ProductItemID
    LEFT JOIN itemcategories c ON c.itemcategoryid = p.CategoryID
    LEFT JOIN payrolllocations l ON l.locationid = i.StoreID
    LEFT JOIN suppliers s ON s.SupplierId = i.SupplierID
  WHERE i.StoreID = pStoreID
  ORDER BY p.chargename;
END //
DELIMITER ;
