DELIMITER //
CREATE PROCEDURE selectItemsByPackageID(IN ppackageid INT)
BEGIN
  SELECT itemid ItemId, packageid PackageId, itemname ItemName, itemdescription ItemDescription, itemcategory ItemCategory,
    quantity Quantity, weight Weight
  FROM items WHERE packageid = ppackageid ORDER BY itemid;
END //
DELIMITER ;
