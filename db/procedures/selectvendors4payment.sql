DELIMITER //
CREATE PROCEDURE selectvendors4payment()
BEGIN
  SELECT DISTINCT b.vendorid, IFNULL(sa.shippingagentname, '') shippingagentname
  FROM bills b LEFT JOIN shippingagents sa ON sa.shippingagentid = b.vendorid
  WHERE b.billamount - b.billtotalpaid > 0
  ORDER BY shippingagentname;
END //
DELIMITER ;
