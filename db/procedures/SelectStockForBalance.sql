DELIMITER //
CREATE PROCEDURE SelectStockForBalance(IN pStoreID INT, IN pYear DATETIME)
BEGIN
  -- every product with what the store holds of it now
  SELECT p.ProductItemID ProductItemid, p.chargename Chargename, IFNULL(i.Qty, 0) Qty, IFNULL(u.chargeunitmeasure, '') chargeunitmeasure
  FROM productitems p
    LEFT JOIN inventory i ON i.ProductItemID = p.ProductItemID AND i.StoreID = pStoreID
    LEFT JOIN chargeunitmeasures u ON u.chargeunitmeasureid = p.UnitMeasureId
  WHERE p.InActive = 0
  ORDER BY p.chargename;
END //
DELIMITER ;
