DELIMITER //
CREATE PROCEDURE selectcartype()
BEGIN
  SELECT cartypeid, name FROM cartypes ORDER BY name;
END //
DELIMITER ;
