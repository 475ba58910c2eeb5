DELIMITER //
CREATE PROCEDURE selectNewBLItems()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus IN ('', 'New')
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
