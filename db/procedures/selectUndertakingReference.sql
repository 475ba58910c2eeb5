DELIMITER //
CREATE PROCEDURE selectUndertakingReference()
BEGIN
  SELECT Reference FROM undertakingreferences;
END //
DELIMITER ;
