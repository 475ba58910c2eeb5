DELIMITER //
CREATE PROCEDURE deletepackageCategory(IN ppackageCategoryid INT)
BEGIN
  DELETE FROM packagecategories WHERE packageCategoryid = ppackageCategoryid;
END
 //
DELIMITER ;
