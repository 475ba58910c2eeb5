DELIMITER //
CREATE PROCEDURE selectchargeSubcategories()
BEGIN
  SELECT ChargeSubCategoryId, ChargeSubCategoryname, ChargeCategoryid FROM payrollChargeSubCategory ORDER BY ChargeSubCategoryname;
END
 //
DELIMITER ;
