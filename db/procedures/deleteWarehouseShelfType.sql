DELIMITER //
CREATE PROCEDURE deleteWarehouseShelfType(IN pShelfTypeID INT)
BEGIN
  DELETE FROM warehouseshelftypes WHERE ShelfTypeID = pShelfTypeID;
END //
DELIMITER ;
