DELIMITER //
-- Moves part of a shipper's credit from one master BL to another of the same shipper (ShipperRefunds' transfer).
CREATE PROCEDURE transfershippingagentcredit(IN pmasterFrom INT, IN pmasterTo INT, IN ptransfercredit DECIMAL(16,2), IN pshippingagentid INT)
BEGIN
  UPDATE shippercredits SET credit = credit - ptransfercredit WHERE masterid = pmasterFrom AND shippingagentid = pshippingagentid;
  UPDATE shippercredits SET credit = credit + ptransfercredit WHERE masterid = pmasterTo AND shippingagentid = pshippingagentid;
END //
DELIMITER ;
