DELIMITER //
CREATE PROCEDURE editpackageCategory(IN ppackageCategoryid INT, IN ppackageCategoryname VARCHAR(100))
BEGIN
  UPDATE packagecategories SET packageCategoryname = ppackageCategoryname WHERE packageCategoryid = ppackageCategoryid;
END
 //
DELIMITER ;
