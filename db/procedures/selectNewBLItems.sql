DELIMITER //
CREATE PROCEDURE selectNewBLItems()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus IN ('', 'New', 'PENDING')
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
