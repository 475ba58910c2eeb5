DELIMITER //
CREATE PROCEDURE deleteChargeSubCategory(IN pChargeSubCategoryId INT)
BEGIN
  DELETE FROM payrollChargeSubCategory WHERE ChargeSubCategoryId = pChargeSubCategoryId;
END
 //
DELIMITER ;
