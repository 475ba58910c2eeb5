DELIMITER //
CREATE PROCEDURE selectAirline(IN pUserID INT)
BEGIN
  SELECT * FROM shippinglines WHERE CarrierType = 'Airline' ORDER BY shippinglinename;
END //
DELIMITER ;
