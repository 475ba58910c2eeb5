DELIMITER //
CREATE PROCEDURE addWarehouseUse(IN pWarehouseuse VARCHAR(255))
BEGIN
  DELETE FROM `warehouseuse`;
  INSERT INTO `warehouseuse` (warehouseUse) VALUES (pWarehouseuse);
END //
DELIMITER ;
