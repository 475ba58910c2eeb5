DELIMITER //
CREATE PROCEDURE selectmemotable(IN pmemoid INT)
BEGIN
  SELECT ItemID, memoid, Description, Quantity, Rate, amount FROM memotable WHERE memoid = pmemoid ORDER BY ItemID;
END //
DELIMITER ;
