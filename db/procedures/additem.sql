DELIMITER //
CREATE PROCEDURE additem(IN pdescription VARCHAR(255), IN pweight DECIMAL(14,3), IN pquantity INT, IN ppackageid INT,
  IN pitemcategory VARCHAR(100), IN pname VARCHAR(150))
BEGIN
  INSERT INTO items (itemdescription, weight, quantity, packageid, itemcategory, itemname)
  VALUES (pdescription, pweight, pquantity, ppackageid, pitemcategory, pname);
  UPDATE packages SET NoOfItemsInPkg = (SELECT IFNULL(SUM(quantity), 0) FROM items WHERE packageid = ppackageid) WHERE packageid = ppackageid;
END //
DELIMITER ;
