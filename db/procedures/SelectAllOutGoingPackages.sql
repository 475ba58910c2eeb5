DELIMITER //
-- The packages waiting to leave the warehouse (outgoingpackages not dispatched), newest first, for the start page;
-- each with its package, client and shelf. The item columns carry the package's first item, where it has one.
CREATE PROCEDURE SelectAllOutGoingPackages()
BEGIN
  SELECT o.outgoingpackageID outgoingitemID, o.CargoReleaseNo, IFNULL(it.itemid, 0) itemid, IFNULL(it.itemdescription, p.description) ItemDescription,
    IFNULL(it.quantity, p.NoOfPkgs) Quantity, IFNULL(it.itemcategory, p.Category) ItemCategory, o.PackageID, p.norrarixid NorrarixID, p.clientid ClientID,
    IFNULL(c.clientname, '') Clientname, p.description Description, p.packagetype PackageType, p.packagestatus PackageStatus, p.NoOfItemsInPkg, p.SerialNo,
    IFNULL(st.Unit, '') Unit, IFNULL(st.CostPerUnit, 0) CostperUnit, 0 ChargeID, '' Chargename, '' ChargeType, 0 rate, p.NoOfLocationUnits ShelfTypeQty,
    IFNULL(p.DateReceived, o.stamp) DateReceived, p.NoOfLocationUnits, IFNULL(it.quantitycollected, 0) NoOfItemsCollected, o.OutgoingQty, o.AuthorizedByID,
    0 Waybillid, '' WaybillNumber, 0 InvoiceID
  FROM outgoingpackages o INNER JOIN packages p ON p.packageid = o.PackageID
    LEFT JOIN clients c ON c.ClientId = p.clientid
    LEFT JOIN warehouseshelves s ON s.ShelfID = p.ShelfID LEFT JOIN warehouseshelftypes st ON st.ShelfTypeID = s.ShelfTypeId
    LEFT JOIN items it ON it.itemid = (SELECT MIN(i2.itemid) FROM items i2 WHERE i2.packageid = p.packageid)
  WHERE o.Dispatched = 0 ORDER BY o.outgoingpackageID DESC;
END //
DELIMITER ;
