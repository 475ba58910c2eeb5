DELIMITER //
-- The collections recorded on a package's items (itemscollected), with who ordered each.
CREATE PROCEDURE selectWarehouseItemsCollected(IN pPackageID INT)
BEGIN
  SELECT c.collectedID, c.itemid, IF(i.itemdescription = '', i.itemname, i.itemdescription) ItemDescription, i.itemcategory ItemCategory, c.quantitycollected,
    IFNULL(c.lastdatecollected, '2001-01-01') lastdatecollected, TRIM(CONCAT(IFNULL(e.employeename, ''), ' ', IFNULL(e.employeelastname, ''))) employeeName
  FROM itemscollected c INNER JOIN items i ON i.itemid = c.itemid LEFT JOIN employees e ON e.employeeid = c.employeeid
  WHERE i.packageid = pPackageID ORDER BY c.lastdatecollected, c.collectedID;
END //
DELIMITER ;
