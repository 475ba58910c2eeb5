DELIMITER //
CREATE PROCEDURE editWarehouseShelfType(IN pShelfTypeID INT, IN pShelfType VARCHAR(100), IN pUnit VARCHAR(50), IN pCostPerUnit DECIMAL(16,2))
BEGIN
  UPDATE warehouseshelftypes SET ShelfType = pShelfType, Unit = pUnit, CostPerUnit = pCostPerUnit WHERE ShelfTypeID = pShelfTypeID;
END //
DELIMITER ;
