DELIMITER //
CREATE PROCEDURE selectApprovedOrdersByDate(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  -- the approved orders still to receive, dated in the range; orders keep no ship-to or terms, so those come back empty
  SELECT o.Orderid, o.OrderDescription, o.OrderStatus, o.OrderStatusRemarks, o.OrderTaxPaid, o.Orderamount, o.Orderamount - o.TotalDiscount - o.Ordertotalpaid Orderbalance,
    o.Orderdate, o.Orderinvoicenumber, o.Ordertotalpaid, o.PurchaseOrderType, o.SupplierID, IFNULL(s.Suppliername, '') SupplierName, o.TotalDiscount,
    '' ShipTo, 0 PaymentTermID, 0 DeliveryTermID
  FROM purchaseorders o LEFT JOIN suppliers s ON s.SupplierId = o.SupplierID
  WHERE o.OrderStatus = 'APPROVED' AND DATE(o.Orderdate) BETWEEN pDateFrom AND pDateTo
  ORDER BY o.Orderdate;
END //
DELIMITER ;
