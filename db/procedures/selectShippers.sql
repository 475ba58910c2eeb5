DELIMITER //
CREATE PROCEDURE selectShippers()
BEGIN
  SELECT * FROM shippingagents ORDER BY shippingagentname;
END //
DELIMITER ;
