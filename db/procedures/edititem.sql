DELIMITER //
CREATE PROCEDURE edititem(IN pitemid INT, IN pdescription VARCHAR(255), IN ppackageid INT, IN pquantity INT,
  IN pitemcategory VARCHAR(100), IN pname VARCHAR(150))
BEGIN
  UPDATE items SET itemdescription = pdescription, packageid = ppackageid, quantity = pquantity, itemcategory = pitemcategory,
    itemname = pname
  WHERE itemid = pitemid;
  UPDATE packages SET NoOfItemsInPkg = (SELECT IFNULL(SUM(quantity), 0) FROM items WHERE packageid = ppackageid) WHERE packageid = ppackageid;
END //
DELIMITER ;
