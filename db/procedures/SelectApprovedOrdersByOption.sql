DELIMITER //
CREATE PROCEDURE SelectApprovedOrdersByOption(IN pOption VARCHAR(100))
BEGIN
  -- the approved orders whose number, supplier, description or request number holds the text typed
  SELECT o.Orderid, o.OrderDescription, o.OrderStatus, o.OrderStatusRemarks, o.OrderTaxPaid, o.Orderamount, o.Orderamount - o.TotalDiscount - o.Ordertotalpaid Orderbalance,
    o.Orderdate, o.Orderinvoicenumber, o.Ordertotalpaid, o.PurchaseOrderType, IFNULL(s.Suppliername, '') SupplierName, o.TotalDiscount,
    '' ShipTo, 0 PaymentTermID, '' PaymentTerm, 0 DeliveryTermID, '' DeliveryTerm, 0 FundingSourceID, '' FundingSource,
    IFNULL(l.locationname, '') locationname, IFNULL(r.ItemRequestNumber, '') ItemRequestNumber, IFNULL(r.Requestdescription, '') RequestDescription, '' BidReference
  FROM purchaseorders o
    LEFT JOIN suppliers s ON s.SupplierId = o.SupplierID
    LEFT JOIN itemrequests r ON r.ItemRequestid = o.RequestID
    LEFT JOIN payrolllocations l ON l.locationid = r.StationID
  WHERE o.OrderStatus = 'APPROVED'
    AND CONCAT_WS(' ', o.Orderinvoicenumber, s.Suppliername, o.OrderDescription, r.ItemRequestNumber) LIKE CONCAT('%', pOption, '%')
  ORDER BY o.Orderdate;
END //
DELIMITER ;
