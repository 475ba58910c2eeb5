DELIMITER //
CREATE PROCEDURE addExportUse(IN pExportuse VARCHAR(255))
BEGIN
  DELETE FROM `export`;
  INSERT INTO `export` (exportUse) VALUES (pExportuse);
END //
DELIMITER ;
