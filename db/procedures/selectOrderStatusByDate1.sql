DELIMITER //
CREATE PROCEDURE selectOrderStatusByDate1(IN pStatus VARCHAR(50), IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- the lines of the orders in a status, dated in the range, in the columns of the purchases report
  SELECT IFNULL(p.chargename, '') chargename, CAST(d.OrderQty AS SIGNED) OrderQty, IFNULL(s.Suppliername, '') SupplierName, o.Orderdate TransactionDate,
    o.Orderinvoicenumber, IFNULL(c.itemcategoryname, '') ItemCategoryName, '' WaybillNo
  FROM purchaseorders o
    INNER JOIN purchaseorderdetails d ON d.Orderid = o.Orderid
    LEFT JOIN productitems p ON p.ProductItemID = d.productitemid
    LEFT JOIN itemcategories c ON c.itemcategoryid = p.CategoryID
    LEFT JOIN suppliers s ON s.SupplierId = o.SupplierID
  WHERE o.OrderStatus = pStatus AND DATE(o.Orderdate) BETWEEN pdatefrom AND pdateto
  ORDER BY o.Orderdate, d.Orderdetailid;
END //
DELIMITER ;
