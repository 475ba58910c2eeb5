DELIMITER //
CREATE PROCEDURE selectshippingagentVendor()
BEGIN
  SELECT * FROM shippingagents ORDER BY shippingagentname;
END //
DELIMITER ;
