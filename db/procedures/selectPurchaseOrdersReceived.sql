DELIMITER //
CREATE PROCEDURE selectPurchaseOrdersReceived(IN pItemID INT, IN pItemType VARCHAR(50), IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- what was received against orders in the range (opening balances are no purchase), all or of one supplier, item or store
  SELECT IFNULL(p.chargename, '') chargename, CAST(r.Qty AS SIGNED) OrderQty, IFNULL(s.Suppliername, '') SupplierName, r.TransactionDate,
    IFNULL(o.Orderinvoicenumber, '') Orderinvoicenumber, IFNULL(c.itemcategoryname, '') ItemCategoryName, r.WaybillNo
  FROM stockreceipts r
    LEFT JOIN purchaseorders o ON o.Orderid = r.Orderid
    LEFT JOIN productitems p ON p.ProductItemID = r.ProductItemID
    LEFT JOIN itemcategories c ON c.itemcategoryid = p.CategoryID
    LEFT JOIN suppliers s ON s.SupplierId = IF(r.SupplierID = 0, o.SupplierID, r.SupplierID)
  WHERE r.Orderid <> 0 AND DATE(r.TransactionDate) BETWEEN pdatefrom AND pdateto
    AND (pItemType = 'Supplier' AND s.SupplierId = pItemID OR pItemType = 'Description' AND r.ProductItemID = pItemID
      OR pItemType = 'Location' AND r.StoreID = pItemID OR pItemType NOT IN ('Supplier', 'Description', 'Location'))
  ORDER BY r.TransactionDate, r.receiptID;
END //
DELIMITER ;
