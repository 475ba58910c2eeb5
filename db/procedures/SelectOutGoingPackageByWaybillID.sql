DELIMITER //
-- The package rows of the waybill print (LX 300): the packages released out of the warehouse (outgoingpackages) for the
-- house the print is made for. pWaybillID is the id the Waybill screen hands the print, its house (norrarixid), as
-- selectWarehouseWaybillByID takes it. Columns for the print's table (dtOutGoingItemTag) and for the outgoing item list
-- (outgoingitem.SelectOutGoingPackageByWaybillID): the shelf charge and rate, the first item of the package.
CREATE PROCEDURE SelectOutGoingPackageByWaybillID(IN pWaybillID INT)
BEGIN
  SELECT o.outgoingpackageID outgoingitemID, o.CargoReleaseNo, IFNULL(it.itemid, 0) itemid,
    IFNULL(it.itemdescription, p.description) ItemDescription, IFNULL(it.quantity, p.NoOfPkgs) Quantity, IFNULL(it.itemcategory, p.Category) ItemCategory,
    o.PackageID, p.norrarixid NorrarixID, IFNULL(c.clientname, '') Clientname, p.description Description, p.packagetype PackageType,
    p.packagestatus PackageStatus, p.NoOfItemsInPkg, p.SerialNo, IFNULL(st.Unit, '') Unit, IFNULL(st.CostPerUnit, 0) CostperUnit,
    IFNULL(ch.chargeid, 0) ChargeID, IFNULL(ch.chargename, '') Chargename, IFNULL(ch.chargetype, '') ChargeType, IFNULL(NULLIF(s.Rate, 0), IFNULL(ch.rate, 0)) rate,
    IFNULL(s.ShelfTypeQty, 0) ShelfTypeQty, IFNULL(p.DateReceived, p.stamp) DateReceived, p.NoOfLocationUnits,
    (SELECT IFNULL(SUM(i3.quantitycollected), 0) FROM items i3 WHERE i3.packageid = p.packageid) NoOfItemsCollected, o.OutgoingQty, o.AuthorizedByID, o.Comments
  FROM outgoingpackages o INNER JOIN packages p ON p.packageid = o.PackageID
    LEFT JOIN clients c ON c.ClientId = p.clientid
    LEFT JOIN warehouseshelves s ON s.ShelfID = p.ShelfID LEFT JOIN warehouseshelftypes st ON st.ShelfTypeID = s.ShelfTypeId
    LEFT JOIN charges ch ON ch.chargeid = IF(IFNULL(s.ChargeID, 0) > 0, s.ChargeID, st.ChargeID)
    LEFT JOIN items it ON it.itemid = (SELECT MIN(i2.itemid) FROM items i2 WHERE i2.packageid = p.packageid)
  WHERE p.norrarixid = pWaybillID
  ORDER BY o.outgoingpackageID;
END //
DELIMITER ;
