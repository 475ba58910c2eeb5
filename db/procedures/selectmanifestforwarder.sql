DELIMITER //
CREATE PROCEDURE selectmanifestforwarder(IN pBillofLading1 VARCHAR(100))
BEGIN
  SELECT sa.shippingagentname fagentname, sa.shippingagentaddress fagentaddress, sa.shippingagentcity fagentcity,
    sa.shippingagentphone fagentphone, om.BillOfLading billoflading
  FROM oceanmasters om INNER JOIN shippingagents sa ON sa.shippingagentid = om.ForwardingAgentId
  WHERE om.BillOfLading = pBillofLading1;
END //
DELIMITER ;
