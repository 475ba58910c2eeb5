DELIMITER //
CREATE PROCEDURE SelectStockForBalance(IN pStoreID INT, IN pYear DATETIME)
BEGIN
  -- every product with the opening balance the store holds of it (NewOpeningBalance), so saving the list again changes nothing
  SELECT p.ProductItemID ProductItemid, p.chargename Chargename, CAST(IFNULL(o.Qty, 0) AS SIGNED) Qty, IFNULL(u.chargeunitmeasure, '') chargeunitmeasure
  FROM productitems p
    LEFT JOIN (SELECT ProductItemID, SUM(Qty) Qty FROM stockreceipts WHERE Orderid = 0 AND SRANo = 'OPENING BALANCE' AND StoreID = pStoreID GROUP BY ProductItemID) o
      ON o.ProductItemID = p.ProductItemID
    LEFT JOIN chargeunitmeasures u ON u.chargeunitmeasureid = p.UnitMeasureId
  WHERE p.InActive = 0
  ORDER BY p.chargename;
END //
DELIMITER ;
