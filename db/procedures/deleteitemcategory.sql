DELIMITER //
CREATE PROCEDURE deleteitemcategory(IN pitemcategoryid INT)
BEGIN
  DELETE FROM itemcategories WHERE itemcategoryid = pitemcategoryid;
END
 //
DELIMITER ;
