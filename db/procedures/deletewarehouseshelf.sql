DELIMITER //
CREATE PROCEDURE deletewarehouseshelf(IN pShelfID INT)
BEGIN
  DELETE FROM warehouseshelves WHERE ShelfID = pShelfID;
END //
DELIMITER ;
