DELIMITER //
CREATE PROCEDURE deleteshippingline(IN pshippinglineid INT)
BEGIN
  DELETE FROM shippinglines WHERE shippinglineid = pshippinglineid;
END //
DELIMITER ;
