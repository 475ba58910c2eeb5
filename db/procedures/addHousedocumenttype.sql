DELIMITER //
CREATE PROCEDURE addHousedocumenttype(IN pname VARCHAR(150))
BEGIN
  INSERT INTO housedocumenttypes (documentname) VALUES (pname);
END
 //
DELIMITER ;
