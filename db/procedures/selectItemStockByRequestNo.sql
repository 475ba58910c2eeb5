DELIMITER //
CREATE PROCEDURE selectItemStockByRequestNo(IN pReqNo VARCHAR(50))
BEGIN
  SELECT d.productitemid, IFNULL(p.chargename, '') chargename, IFNULL(u.chargeunitmeasure, '') chargeunitmeasure, IFNULL(c.itemcategoryname, '') ItemCategoryName,
    IFNULL(st.Qty, 0) StoreQty, IFNULL(st.costPrice, p.CostPrice) CostPrice
  FROM itemrequests r
    INNER JOIN itemrequestdetails d ON d.ItemRequestID = r.ItemRequestid
    LEFT JOIN productitems p ON p.ProductItemID = d.productitemid
    LEFT JOIN chargeunitmeasures u ON u.chargeunitmeasureid = p.UnitMeasureId
    LEFT JOIN itemcategories c ON c.itemcategoryid = p.CategoryID
    LEFT JOIN (SELECT ProductItemID, SUM(Qty) Qty, MAX(costPrice) costPrice FROM inventory GROUP BY ProductItemID) st ON st.ProductItemID = d.productitemid
  WHERE r.ItemRequestNumber = pReqNo
  ORDER BY d.ItemRequestDetailID;
END //
DELIMITER ;
