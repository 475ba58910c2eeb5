DELIMITER //
-- Keeps a re-export destination for the destination list (once each).
CREATE PROCEDURE addExportdestination(IN pname VARCHAR(150))
BEGIN
  IF TRIM(IFNULL(pname, '')) <> '' AND NOT EXISTS (SELECT 1 FROM packageexportdestination WHERE destination = TRIM(pname)) THEN
    INSERT INTO packageexportdestination (destination) VALUES (TRIM(pname));
  END IF;
END //
DELIMITER ;
