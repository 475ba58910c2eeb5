DELIMITER //
CREATE PROCEDURE addStoreUse(IN pStoreuse VARCHAR(255))
BEGIN
  DELETE FROM `store`;
  INSERT INTO `store` (StoreUse) VALUES (pStoreuse);
END //
DELIMITER ;
