DELIMITER //
-- UIRequests passes pRequestID instead: that set cannot be served beside this one.
CREATE PROCEDURE selectOrderTaxes(IN pOrderID INT)
BEGIN
  -- the tax and levy an order was saved with (editMainOrder keeps their totals only)
  SELECT 'TAX' TaxName, OrderTaxPaid TaxAmount FROM purchaseorders WHERE Orderid = pOrderID AND OrderTaxPaid <> 0
  UNION ALL
  SELECT 'LEVY', TotalLevy FROM purchaseorders WHERE Orderid = pOrderID AND TotalLevy <> 0;
END //
DELIMITER ;
