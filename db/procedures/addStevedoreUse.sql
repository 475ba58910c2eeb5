DELIMITER //
CREATE PROCEDURE addStevedoreUse(IN pStevedoreuse VARCHAR(255))
BEGIN
  DELETE FROM `Stevedore`;
  INSERT INTO `Stevedore` (StevedoreUse) VALUES (pStevedoreuse);
END //
DELIMITER ;
