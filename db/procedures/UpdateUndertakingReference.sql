DELIMITER //
CREATE PROCEDURE UpdateUndertakingReference(IN preference VARCHAR(50))
BEGIN
  IF preference = '' THEN
    UPDATE undertakingreferences SET Reference = CAST(CAST(Reference AS UNSIGNED) + 1 AS CHAR);
  ELSE
    UPDATE undertakingreferences SET Reference = preference;
  END IF;
END //
DELIMITER ;
