DELIMITER //
CREATE PROCEDURE selectOrdersBySupplier(IN pSupplierID INT, IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT o.Orderid, o.OrderDescription, o.OrderStatus, o.OrderStatusRemarks, o.OrderTaxPaid, o.Orderamount, o.Orderamount - o.TotalDiscount - o.Ordertotalpaid Orderbalance,
    o.Orderdate, o.Orderinvoicenumber, o.Ordertotalpaid, o.PurchaseOrderType, IFNULL(s.Suppliername, '') SupplierName, o.TotalDiscount
  FROM purchaseorders o LEFT JOIN suppliers s ON s.SupplierId = o.SupplierID
  WHERE o.SupplierID = pSupplierID AND DATE(o.Orderdate) BETWEEN pDateFrom AND pDateTo
  ORDER BY o.Orderdate;
END //
DELIMITER ;
