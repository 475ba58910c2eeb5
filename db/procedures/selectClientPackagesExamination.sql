DELIMITER //
CREATE PROCEDURE selectClientPackagesExamination()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus = 'Examination'
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
