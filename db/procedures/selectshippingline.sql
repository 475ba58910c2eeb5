DELIMITER //
CREATE PROCEDURE selectshippingline(IN pUserID INT)
BEGIN
  SELECT * FROM shippinglines WHERE CarrierType = 'Shipline' ORDER BY shippinglinename;
END //
DELIMITER ;
