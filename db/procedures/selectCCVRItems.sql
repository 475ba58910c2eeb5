DELIMITER //
CREATE PROCEDURE selectCCVRItems()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus = 'CCVR'
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
