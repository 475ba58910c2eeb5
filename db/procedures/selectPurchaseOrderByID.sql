DELIMITER //
-- UIRequests passes pRequestID instead: that set cannot be served beside this one.
CREATE PROCEDURE selectPurchaseOrderByID(IN pOrderID INT)
BEGIN
  -- an order's header with its supplier, for the printed purchase order
  SELECT o.Orderid, o.Orderinvoicenumber, o.Orderdate, o.OrderDescription, o.OrderStatus, o.OrderStatusRemarks, o.PurchaseOrderType, o.Orderamount,
    o.OrderTaxPaid, o.TotalLevy, o.TotalDiscount, o.Ordertotalpaid, o.Orderamount - o.TotalDiscount - o.Ordertotalpaid Orderbalance, o.SupplierID,
    IFNULL(s.Suppliername, '') SupplierName, IFNULL(s.Supplieraddress, '') SupplierAddress, IFNULL(s.Suppliercity, '') SupplierCity,
    IFNULL(s.Supplierphone, '') SupplierPhone, IFNULL(s.Supplieremail, '') SupplierEmail, IFNULL(r.ItemRequestNumber, '') ItemRequestNumber
  FROM purchaseorders o
    LEFT JOIN suppliers s ON s.SupplierId = o.SupplierID
    LEFT JOIN itemrequests r ON r.ItemRequestid = o.RequestID
  WHERE o.Orderid = pOrderID;
END //
DELIMITER ;
