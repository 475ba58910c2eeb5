DELIMITER //
CREATE PROCEDURE edititemcategory(IN pitemcategoryid INT, IN pname VARCHAR(100))
BEGIN
  UPDATE itemcategories SET itemcategoryname = pname WHERE itemcategoryid = pitemcategoryid;
END
 //
DELIMITER ;
