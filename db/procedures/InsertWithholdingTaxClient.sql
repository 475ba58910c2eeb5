DELIMITER //
CREATE PROCEDURE InsertWithholdingTaxClient(IN pclientid INT)
BEGIN
  INSERT IGNORE INTO with_holdingtaxclients (clientId) VALUES (pclientid);
END //
DELIMITER ;
