DELIMITER //
-- Every package still in the warehouse (some quantity left).
CREATE PROCEDURE selectpackageEXWHAll()
BEGIN
  SELECT p.packageid, p.norrarixid, IFNULL(om.CEPSRotation, '') cepsrotation, IFNULL(om.BoxFileNo, '') BoxFileNo, IFNULL(om.DeclarationNumber, '') DeclarationNumber,
    n.HouseBillOfLading, p.clientid, IFNULL(c.clientname, '') clientname,
    IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientcity, '') clientcity, IFNULL(c.clientemail, '') clientemail,
    IFNULL(c.clientphone, '') clientphone, IFNULL(c.clientcountry, '') clientcountry,
    p.description, p.packagetype, p.placeofdelivery, p.NoOfPkgs, p.placeofreceipt, p.packagestatus, p.packageweight, p.Category,
    p.NoOfItemsInPkg, p.SerialNo, p.ShelfID, IFNULL(s.ShelfCode, '') ShelfCode, IFNULL(s.ShelfTypeId, 0) ShelfTypeId,
    IFNULL(st.ShelfType, '') ShelfType, IFNULL(st.Unit, '') Unit, IFNULL(st.CostPerUnit, 0) CostPerUnit, IFNULL(s.ShelfStatus, '') ShelfStatus,
    IFNULL(sa.shippingagentname, '') SupplierName, IFNULL(p.Barcode, x'') Barcode, p.WarehouseID, IFNULL(w.warehousename, '') WarehouseName,
    IFNULL(p.DateReceived, '2001-01-01') DateReceived, IFNULL(u.fullname, '') ReceivedByName,
    p.PkgQtyLeft, p.NoOfLocationUnits, p.PackageValue
  FROM packages p
  JOIN norrarix n ON n.norrarixid = p.norrarixid
  LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
  LEFT JOIN clients c ON c.ClientId = p.clientid
  LEFT JOIN warehouseshelves s ON s.ShelfID = p.ShelfID
  LEFT JOIN warehouseshelftypes st ON st.ShelfTypeID = s.ShelfTypeId
  LEFT JOIN shippingagents sa ON sa.shippingagentid = p.SupplierID
  LEFT JOIN warehouses w ON w.warehouseid = p.WarehouseID
  LEFT JOIN users u ON u.userid = p.UserID
  WHERE p.WarehouseID <> 0 AND p.PkgQtyLeft > 0
  ORDER BY p.packageid;
END //
DELIMITER ;
