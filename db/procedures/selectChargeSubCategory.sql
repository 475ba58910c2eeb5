DELIMITER //
CREATE PROCEDURE selectChargeSubCategory(IN pChargeCategoryid INT)
BEGIN
  SELECT ChargeSubCategoryId, ChargeSubCategoryname, ChargeCategoryid FROM payrollChargeSubCategory WHERE ChargeCategoryid = pChargeCategoryid ORDER BY ChargeSubCategoryname;
END
 //
DELIMITER ;
