DELIMITER //
CREATE PROCEDURE selectClientShippingLineRelease()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus = 'SHIPPING LINE'
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
