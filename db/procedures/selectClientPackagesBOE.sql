DELIMITER //
CREATE PROCEDURE selectClientPackagesBOE()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus = 'BOE'
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
