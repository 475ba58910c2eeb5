DELIMITER //
CREATE PROCEDURE deleteshippingagent(IN pshippingagentid INT)
BEGIN
  DELETE FROM shippingagents WHERE shippingagentid = pshippingagentid;
END //
DELIMITER ;
