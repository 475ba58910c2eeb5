DELIMITER //
CREATE PROCEDURE selectCCVRPetitionItems()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE Petitioned = 1 AND DatePetitionResolved IS NULL
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
