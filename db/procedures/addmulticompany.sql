DELIMITER //
CREATE PROCEDURE addmulticompany(IN pmulti VARCHAR(255))
BEGIN
  DELETE FROM `multicompany`;
  INSERT INTO `multicompany` (multi) VALUES (pmulti);
END //
DELIMITER ;
