DELIMITER //
CREATE PROCEDURE selectCCVRDelayItems()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus = 'CCVR' AND ETA < CURDATE()
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
