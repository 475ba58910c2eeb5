DELIMITER //
CREATE PROCEDURE selectCreditors()
BEGIN
  SELECT IFNULL(s.Suppliername, '') Clientname, IFNULL(s.Supplierphone, '') ClientPhone,
    SUM(o.Orderamount - o.TotalDiscount - o.Ordertotalpaid) AmountDue, SUM(o.Ordertotalpaid) AmountPaid, '' currencysymbol,
    SUM(o.Orderamount) invoiceamount, SUM(o.Ordertotalpaid) totalamountpaid, 0 credit, SUM(o.TotalDiscount) discountamount,
    SUM(o.Ordertotalpaid + o.TotalDiscount) dr, SUM(o.Orderamount) cr
  FROM purchaseorders o LEFT JOIN suppliers s ON s.SupplierId = o.SupplierID
  GROUP BY o.SupplierID, s.Suppliername, s.Supplierphone
  HAVING AmountDue > 0
  ORDER BY s.Suppliername;
END //
DELIMITER ;
