DELIMITER //
CREATE PROCEDURE addinstallname(IN pinstallname VARCHAR(255))
BEGIN
  DELETE FROM `installtype`;
  INSERT INTO `installtype` (installname) VALUES (pinstallname);
END //
DELIMITER ;
