DELIMITER //
CREATE PROCEDURE selectoutsidetrucks()
BEGIN
  SELECT t.outsidetruckID, t.registrationNo, t.OwnerID shippingagentid, IFNULL(s.shippingagentname, '') shippingagentname, t.inuse, t.DriverName
  FROM outsidetrucks t LEFT JOIN shippingagents s ON s.shippingagentid = t.OwnerID
  ORDER BY t.registrationNo;
END //
DELIMITER ;
