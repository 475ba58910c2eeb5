DELIMITER //
CREATE PROCEDURE SelectdemurrageReasons()
BEGIN
  SELECT DISTINCT ReasonForDelay FROM demurrageinfos WHERE ReasonForDelay <> '' ORDER BY ReasonForDelay;
END //
DELIMITER ;
