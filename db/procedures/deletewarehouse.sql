DELIMITER //
CREATE PROCEDURE deletewarehouse(IN pwarehouseid INT)
BEGIN
  DELETE FROM warehouses WHERE warehouseid = pwarehouseid;
END //
DELIMITER ;
