DELIMITER //
CREATE PROCEDURE addpackage(IN pnorrarixid INT, IN pcategory VARCHAR(100), IN pclientid INT, IN pdescription VARCHAR(255),
  IN ppackagetype VARCHAR(100), IN pplaceofdelivery VARCHAR(150), IN pplaceofreceipt VARCHAR(150), IN pweight DECIMAL(14,3),
  IN pNoOfPkgs INT, IN pSerialNo VARCHAR(100), IN pShelfID INT, IN pWarehouseID INT, IN pSupplierID INT, IN pDateReceived DATETIME,
  IN pUserID INT, IN pNoOfLocations INT, IN pValue DECIMAL(14,2))
BEGIN
  INSERT INTO packages (norrarixid, Category, clientid, description, packagetype, placeofdelivery, placeofreceipt, packageweight,
    NoOfPkgs, SerialNo, ShelfID, WarehouseID, SupplierID, DateReceived, UserID, NoOfLocationUnits, PackageValue, PkgQtyLeft, packagestatus)
  VALUES (pnorrarixid, pcategory, pclientid, pdescription, ppackagetype, pplaceofdelivery, pplaceofreceipt, pweight,
    pNoOfPkgs, pSerialNo, pShelfID, pWarehouseID, pSupplierID, pDateReceived, pUserID, pNoOfLocations, pValue, pNoOfPkgs, 'IN GOOD CONDITION');
  SELECT p.packageid, p.norrarixid, p.clientid, IFNULL(c.clientname, '') clientname, p.description, p.packagetype,
    p.placeofdelivery, p.NoOfPkgs, p.placeofreceipt, p.packageweight
  FROM packages p LEFT JOIN clients c ON c.ClientId = p.clientid
  WHERE p.packageid = LAST_INSERT_ID();
END //
DELIMITER ;
