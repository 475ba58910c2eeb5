DELIMITER //
-- The shippers (loading forwarders, see selectshipperbyBL) of the masters due in the ETA period.
CREATE PROCEDURE selectshipperbyETAPeriod(IN pdate1 DATE, IN pdate2 DATE)
BEGIN
  SELECT DISTINCT sa.shippingagentid, sa.shippingagentname FROM oceanmasters om
    INNER JOIN shippingagents sa ON sa.shippingagentid = om.ForwardingAgentId
  WHERE om.ETA BETWEEN pdate1 AND pdate2 ORDER BY sa.shippingagentname;
END //
DELIMITER ;
