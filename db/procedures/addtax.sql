DELIMITER //
CREATE PROCEDURE addtax(IN ptaxname VARCHAR(100), IN ptaxrate DECIMAL(10,4))
BEGIN
  INSERT INTO taxes (taxname, taxrate) VALUES (ptaxname, ptaxrate);
END //
DELIMITER ;
