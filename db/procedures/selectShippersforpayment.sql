DELIMITER //
-- The shippers that owe on a shipper invoice.
CREATE PROCEDURE selectShippersforpayment()
BEGIN
  SELECT sa.shippingagentid, sa.shippingagentname, sa.shippingagentaddress, sa.shippingagentphone FROM shippingagents sa
  WHERE EXISTS (SELECT 1 FROM shipperinvoices si WHERE si.shipperid = sa.shippingagentid AND si.invoiceamount > si.totalamountpaid)
  ORDER BY sa.shippingagentname;
END //
DELIMITER ;
