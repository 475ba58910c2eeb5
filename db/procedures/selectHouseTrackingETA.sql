DELIMITER //
CREATE PROCEDURE selectHouseTrackingETA()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus NOT IN ('Delivered', 'Billed', 'PAID')
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
