DELIMITER //
CREATE PROCEDURE selectCommodityItemsByPackageID(IN pPackageID INT)
BEGIN
  SELECT itemid, IF(itemdescription = '', itemname, itemdescription) itemdescription, quantity, itemcategory ItemCategory, packageid, quantitycollected,
    lastdatecollected, quantity - IFNULL(quantitycollected, 0) QuantityLeft
  FROM items WHERE packageid = pPackageID ORDER BY itemid;
END //
DELIMITER ;
