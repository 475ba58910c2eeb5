DELIMITER //
-- UIRequests passes pRequestID instead: that set cannot be served beside this one.
CREATE PROCEDURE selectPurchaseOrderDetailsByID(IN pOrderID INT)
BEGIN
  -- an order's lines, for the printed purchase order
  SELECT d.Orderdetailid, d.Orderid, d.productitemid, IFNULL(p.chargename, '') chargename, IFNULL(p.ProductCode, '') ProductCode,
    IFNULL(u.chargeunitmeasure, '') chargeunitmeasure, d.OrderQty, d.OrderCostPrice, d.chargeamount, d.QtyReceived, d.NeededByDate, d.ItemStatus
  FROM purchaseorderdetails d
    LEFT JOIN productitems p ON p.ProductItemID = d.productitemid
    LEFT JOIN chargeunitmeasures u ON u.chargeunitmeasureid = p.UnitMeasureId
  WHERE d.Orderid = pOrderID
  ORDER BY d.Orderdetailid;
END //
DELIMITER ;
