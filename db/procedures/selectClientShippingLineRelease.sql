DELIMITER //
CREATE PROCEDURE selectClientShippingLineRelease()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus = 'Release'
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
