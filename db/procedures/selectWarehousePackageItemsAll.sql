DELIMITER //
-- Every package (and its items) still in the warehouse.
CREATE PROCEDURE selectWarehousePackageItemsAll()
BEGIN
  SELECT IFNULL(om.oceanmasterid, 0) OceanMasterId, IFNULL(om.BillOfLading, '') BillOfLading, IFNULL(om.JobNumber, '') JobNumber,
    IFNULL(om.DeclarationNumber, '') DeclarationNumber, n.HouseBillOfLading, IFNULL(c.clientname, '') clientname, IFNULL(c.clientphone, '') clientphone,
    p.SerialNo, p.description Description, p.packagetype PackageType, p.Category category, p.packagestatus PackageStatus, p.placeofdelivery PlaceOfDelivery,
    p.NoOfPkgs, p.PkgQtyLeft, p.NoOfLocationUnits, p.PackageValue, p.DateReceived, IFNULL(w.warehousename, '') WarehouseName,
    IFNULL(s.ShelfCode, '') ShelfCode, IFNULL(st.ShelfType, '') ShelfType, IFNULL(i.itemcategory, '') ItemCategory,
    IFNULL(i.itemdescription, '') ItemDescription, IFNULL(i.quantity, 0) Quantity, IFNULL(i.quantitycollected, 0) quantitycollected, i.lastdatecollected
  FROM packages p
    JOIN norrarix n ON n.norrarixid = p.norrarixid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = p.clientid
    LEFT JOIN warehouses w ON w.warehouseid = p.WarehouseID
    LEFT JOIN warehouseshelves s ON s.ShelfID = p.ShelfID
    LEFT JOIN warehouseshelftypes st ON st.ShelfTypeID = s.ShelfTypeId
    LEFT JOIN items i ON i.packageid = p.packageid
  WHERE p.PkgQtyLeft > 0
  ORDER BY clientname, n.HouseBillOfLading, p.packageid;
END //
DELIMITER ;
