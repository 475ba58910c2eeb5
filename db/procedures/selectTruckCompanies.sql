DELIMITER //
CREATE PROCEDURE selectTruckCompanies(IN pUserID INT)
BEGIN
  SELECT * FROM shippinglines WHERE CarrierType = 'Road' ORDER BY shippinglinename;
END //
DELIMITER ;
