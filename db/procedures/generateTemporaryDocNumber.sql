DELIMITER //
-- The number a new temporary job is entered under (bill of lading, document and container number): TEMP and the next
-- job's number.
CREATE PROCEDURE generateTemporaryDocNumber()
BEGIN
  SELECT CONCAT('TEMP', LPAD(IFNULL(MAX(TemporaryID), 0) + 1, 5, '0')) tempNumber FROM temporaryjobs;
END //
DELIMITER ;
