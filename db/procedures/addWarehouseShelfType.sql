DELIMITER //
CREATE PROCEDURE addWarehouseShelfType(IN pShelfType VARCHAR(100), IN pUnit VARCHAR(50), IN pCostPerUnit DECIMAL(16,2))
BEGIN
  INSERT INTO warehouseshelftypes (ShelfType, Unit, CostPerUnit) VALUES (pShelfType, pUnit, pCostPerUnit);
END //
DELIMITER ;
