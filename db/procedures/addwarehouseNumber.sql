DELIMITER //
CREATE PROCEDURE addwarehouseNumber(IN pnumber VARCHAR(50))
BEGIN
  INSERT INTO warehousenumbers (warehousenumber) VALUES (pnumber);
END //
DELIMITER ;
