DELIMITER //
CREATE PROCEDURE selectnorrarixshippers(IN pnorrarixid INT)
BEGIN
  -- The shippers of a house bill of lading.
  SELECT s.shippingagentid, s.shippingagentname, IFNULL(s.shippingagentphone, '') shippingagentphone
  FROM houseshippers h JOIN shippingagents s ON s.shippingagentid = h.agentid
  WHERE h.houseid = pnorrarixid ORDER BY h.houseshipperid;
END //
DELIMITER ;
