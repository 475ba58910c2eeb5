DELIMITER //
CREATE PROCEDURE selectInventoryByOption(IN pOption VARCHAR(100))
BEGIN
  -- the stock of the items whose name, code or category, or of the stores whose name, holds the text typed
  SELECT i.inventoryID, i.costPrice, i.Qty, i.ProductItemID, IFNULL(p.chargename, '') ProductItemname, IFNULL(p.ProductCode, '') ProductCode,
    IFNULL(p.ReorderLevel, 0) ReorderLevel, IFNULL(c.itemcategoryname, '') ItemCategoryName, IFNULL(l.locationname, '') locationname,
    IFNULL(s.Suppliername, '') Suppliername, IFNULL(i.LastStockDate, DATE('2001-01-01')) LastStockDate
  FROM inventory i
    LEFT JOIN productitems p ON p.ProductItemID = i.ProductItemID
    LEFT JOIN itemcategories c ON c.itemcategoryid = p.CategoryID
    LEFT JOIN payrolllocations l ON l.locationid = i.StoreID
    LEFT JOIN suppliers s ON s.SupplierId = i.SupplierID
  WHERE CONCAT_WS(' ', p.chargename, p.ProductCode, c.itemcategoryname, l.locationname) LIKE CONCAT('%', pOption, '%')
  ORDER BY p.chargename, l.locationname;
END //
DELIMITER ;
