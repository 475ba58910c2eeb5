DELIMITER //
-- The memo's table rows as its printed copy lists them.
CREATE PROCEDURE selectmemoTableByMemoID(IN pmemoid INT)
BEGIN
  SELECT Description, Quantity, Rate, amount Amount FROM memotable WHERE memoid = pmemoid ORDER BY ItemID;
END //
DELIMITER ;
