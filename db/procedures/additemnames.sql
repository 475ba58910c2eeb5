DELIMITER //
CREATE PROCEDURE additemnames(IN pname VARCHAR(255))
BEGIN
  IF IFNULL(pname, '') <> '' AND NOT EXISTS (SELECT 1 FROM itemnames WHERE item = pname) THEN
    INSERT INTO itemnames (item) VALUES (pname);
  END IF;
END //
DELIMITER ;
