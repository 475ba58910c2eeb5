DELIMITER //
CREATE PROCEDURE selectNewHouseToWorkOn()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus IN ('', 'New', 'PENDING') AND idfdatesubmitted = '2001-01-01'
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
