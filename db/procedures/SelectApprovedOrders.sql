DELIMITER //
CREATE PROCEDURE SelectApprovedOrders()
BEGIN
  SELECT o.Orderid, o.OrderDescription, o.OrderStatus, o.OrderStatusRemarks, o.OrderTaxPaid, o.Orderamount, o.Orderamount - o.TotalDiscount - o.Ordertotalpaid Orderbalance,
    o.Orderdate, o.Orderinvoicenumber, o.Ordertotalpaid, o.PurchaseOrderType, o.SupplierID, IFNULL(s.Suppliername, '') SupplierName, o.TotalDiscount
  FROM purchaseorders o LEFT JOIN suppliers s ON s.SupplierId = o.SupplierID
  WHERE o.OrderStatus = 'APPROVED'
  ORDER BY o.Orderdate;
END //
DELIMITER ;
