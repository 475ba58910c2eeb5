DELIMITER //
CREATE PROCEDURE additemcategory(IN pname VARCHAR(100))
BEGIN
  INSERT INTO itemcategories (itemcategoryname) VALUES (pname);
END
 //
DELIMITER ;
