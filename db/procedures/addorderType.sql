DELIMITER //
CREATE PROCEDURE addorderType(IN porderTypename VARCHAR(100))
BEGIN
  INSERT INTO orderTypes (orderTypename) VALUES (porderTypename);
END
 //
DELIMITER ;
