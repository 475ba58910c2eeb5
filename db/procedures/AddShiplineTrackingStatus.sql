DELIMITER //
CREATE PROCEDURE AddShiplineTrackingStatus(IN pTrackingStatus VARCHAR(100))
BEGIN
  INSERT INTO trackingshippinglinestatus (trackingStatus) VALUES (pTrackingStatus);
END //
DELIMITER ;
