DELIMITER //
CREATE PROCEDURE selectWarehouseReceipt()
BEGIN
  SELECT CONCAT('WR', LPAD(IFNULL(MAX(packageid), 0) + 1, 6, '0')) FROM packages;
END //
DELIMITER ;
