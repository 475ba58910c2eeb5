DELIMITER //
-- The shipper of a master BL is its loading forwarder (oceanmasters.ForwardingAgentId, picked on BL entry).
CREATE PROCEDURE selectshipperbyBL(IN pbilloflading VARCHAR(100))
BEGIN
  SELECT DISTINCT sa.shippingagentid, sa.shippingagentname FROM oceanmasters om
    INNER JOIN shippingagents sa ON sa.shippingagentid = om.ForwardingAgentId
  WHERE om.BillOfLading = TRIM(pbilloflading);
END //
DELIMITER ;
