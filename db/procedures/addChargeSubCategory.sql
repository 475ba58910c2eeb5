DELIMITER //
CREATE PROCEDURE addChargeSubCategory(IN pChargeSubCategoryName VARCHAR(100), IN pChargeCategoryid INT)
BEGIN
  INSERT INTO payrollChargeSubCategory (ChargeSubCategoryname, ChargeCategoryid) VALUES (pChargeSubCategoryName, pChargeCategoryid);
END
 //
DELIMITER ;
