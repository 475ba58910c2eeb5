DELIMITER //
CREATE PROCEDURE selectshippingagent()
BEGIN
  SELECT * FROM shippingagents ORDER BY shippingagentname;
END //
DELIMITER ;
