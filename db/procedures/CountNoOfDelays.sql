DELIMITER //
-- The issues still open.
CREATE PROCEDURE CountNoOfDelays()
BEGIN
  SELECT COUNT(*) delays FROM issues WHERE Resolved = 0;
END //
DELIMITER ;
