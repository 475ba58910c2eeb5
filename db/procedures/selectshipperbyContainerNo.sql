DELIMITER //
-- The shippers (loading forwarders, see selectshipperbyBL) of the masters that carry the container.
CREATE PROCEDURE selectshipperbyContainerNo(IN pContNo VARCHAR(100))
BEGIN
  SELECT DISTINCT sa.shippingagentid, sa.shippingagentname FROM oceanmasters om
    INNER JOIN shippingagents sa ON sa.shippingagentid = om.ForwardingAgentId
  WHERE om.ContainerNumber LIKE CONCAT('%', TRIM(pContNo), '%')
    OR EXISTS (SELECT 1 FROM shipmentcontainers sc WHERE sc.oceanmasterid = om.oceanmasterid AND sc.containerNumber LIKE CONCAT('%', TRIM(pContNo), '%'))
  ORDER BY sa.shippingagentname;
END //
DELIMITER ;
