DELIMITER //
CREATE PROCEDURE editChargeSubCategory(IN pChargeSubCategoryId INT, IN pChargeSubCategoryName VARCHAR(100), IN pChargeCategoryid INT)
BEGIN
  UPDATE payrollChargeSubCategory SET ChargeSubCategoryname = pChargeSubCategoryName, ChargeCategoryid = pChargeCategoryid WHERE ChargeSubCategoryId = pChargeSubCategoryId;
END
 //
DELIMITER ;
