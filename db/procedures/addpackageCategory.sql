DELIMITER //
CREATE PROCEDURE addpackageCategory(IN ppackageCategoryname VARCHAR(100))
BEGIN
  INSERT INTO packagecategories (packageCategoryname) VALUES (ppackageCategoryname);
END
 //
DELIMITER ;
