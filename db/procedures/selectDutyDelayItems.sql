DELIMITER //
CREATE PROCEDURE selectDutyDelayItems()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus = 'BOE' AND ETA < CURDATE()
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
