CREATE VIEW vwWarehousePackages AS
SELECT p.packageid PackageId, p.packagetype PackageType, p.description Description, p.clientid ClientId, p.norrarixid NorraRixId, p.placeofreceipt PlaceOfReceipt,
  p.Category category, p.NoOfPkgs, p.packageweight, p.packagestatus PackageStatus, p.placeofdelivery PlaceOfDelivery, p.packagestatus pkgstatus, p.WarehouseID,
  p.NoOfItemsInPkg, p.DateReceived, p.Barcode, p.SerialNo, p.PkgQtyLeft, IFNULL(n.HouseBillOfLading, '') HouseBillOfLading, IFNULL(n.JobDescription, '') JobDescription,
  IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientcity, '') clientcity, IFNULL(c.clientcountry, '') clientcountry,
  IFNULL(c.clientphone, '') clientphone, IFNULL(c.clientpostcode, '') clientpostcode, IFNULL(c.clientemail, '') clientemail, IFNULL(u.fullname, '') ReceivedByName,
  IFNULL(sa.shippingagentname, '') SupplierName, IFNULL(sa.shippingagentphone, '') SupplierPhone, IFNULL(w.warehousename, '') WarehouseName
FROM packages p
  LEFT JOIN norrarix n ON n.norrarixid = p.norrarixid
  LEFT JOIN clients c ON c.ClientId = p.clientid
  LEFT JOIN users u ON u.userid = p.UserID
  LEFT JOIN shippingagents sa ON sa.shippingagentid = p.SupplierID
  LEFT JOIN warehouses w ON w.warehouseid = p.WarehouseID
WHERE p.WarehouseID <> 0;
