DELIMITER //
CREATE PROCEDURE selectOrderdetails(IN pOrderID INT)
BEGIN
  SELECT d.Orderdetailid, d.chargeamount, d.Orderid, d.productitemid, IFNULL(p.chargename, '') chargename, IFNULL(p.chargetype, '') chargetype,
    IFNULL(u.chargeunitmeasure, '') chargeunitmeasure, d.OrderQty, d.OrderCostPrice, IFNULL(d.NeededByDate, DATE('2001-01-01')) NeededByDate, d.ItemStatus,
    d.OrderQty - d.QtyReceived OrderQtyLeft, d.QtyReceived
  FROM purchaseorderdetails d
    LEFT JOIN productitems p ON p.ProductItemID = d.productitemid
    LEFT JOIN chargeunitmeasures u ON u.chargeunitmeasureid = p.UnitMeasureId
  WHERE d.Orderid = pOrderID
  ORDER BY d.Orderdetailid;
END //
DELIMITER ;
