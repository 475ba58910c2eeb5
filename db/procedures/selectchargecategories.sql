DELIMITER //
CREATE PROCEDURE selectchargecategories()
BEGIN
  SELECT ChargeCategoryid, ChargeCategoryName FROM chargecategories ORDER BY ChargeCategoryName;
END //
DELIMITER ;
