DELIMITER //
CREATE PROCEDURE selectShipYard()
BEGIN
  SELECT y.yardID yardid, y.yardname, y.shippingagentID shippingagentid, IFNULL(s.shippingagentname, '') shippingagentName
  FROM companyyards y LEFT JOIN shippingagents s ON s.shippingagentid = y.shippingagentID
  WHERE y.ShipYard = 1
  ORDER BY y.yardname;
END //
DELIMITER ;
