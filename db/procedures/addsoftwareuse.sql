DELIMITER //
CREATE PROCEDURE addsoftwareuse(IN psoftwareuse VARCHAR(255))
BEGIN
  DELETE FROM `companysoftwareuse`;
  INSERT INTO `companysoftwareuse` (softwareuse) VALUES (psoftwareuse);
END //
DELIMITER ;
