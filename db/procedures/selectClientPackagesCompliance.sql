DELIMITER //
CREATE PROCEDURE selectClientPackagesCompliance()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus = 'Compliance'
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
