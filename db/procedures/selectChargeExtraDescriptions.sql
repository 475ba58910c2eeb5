DELIMITER //
CREATE PROCEDURE selectChargeExtraDescriptions()
BEGIN
  SELECT ExtraDescriptionID, ExtraDescription FROM chargeextradescriptions ORDER BY ExtraDescription;
END //
DELIMITER ;
