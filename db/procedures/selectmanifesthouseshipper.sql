DELIMITER //
-- The shippers of a master BL's houses (houseshippers), for its manifest.
CREATE PROCEDURE selectmanifesthouseshipper(IN pBillofLading2 VARCHAR(100))
BEGIN
  SELECT DISTINCT sa.shippingagentname, sa.shippingagentaddress, sa.shippingagentcity, sa.shippingagentcountry
  FROM oceanmasters om JOIN norrarix n ON n.oceanmasterid = om.oceanmasterid JOIN houseshippers h ON h.houseid = n.norrarixid
    JOIN shippingagents sa ON sa.shippingagentid = h.agentid
  WHERE om.BillOfLading = pBillofLading2 ORDER BY sa.shippingagentname;
END //
DELIMITER ;
