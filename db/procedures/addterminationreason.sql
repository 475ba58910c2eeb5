DELIMITER //
CREATE PROCEDURE addterminationreason(IN pterminationreason VARCHAR(150))
BEGIN
  INSERT INTO employeeterminationreasons (terminationreason) VALUES (pterminationreason);
END
 //
DELIMITER ;
