DELIMITER //
CREATE PROCEDURE editpackage(IN ppackageid INT, IN pnorrarixid INT, IN pcategory VARCHAR(100), IN pclientid INT,
  IN pdescription VARCHAR(255), IN ppackagetype VARCHAR(100), IN pplaceofdelivery VARCHAR(150), IN pplaceofreceipt VARCHAR(150),
  IN ppackagestatus VARCHAR(50), IN pweight DECIMAL(14,3), IN pNoOfPkgs INT, IN pSerialNo VARCHAR(100), IN pShelfID INT,
  IN pWarehouseID INT, IN pSupplierID INT, IN pDateReceived DATETIME, IN pNoOfLocations INT, IN pValue DECIMAL(14,2))
BEGIN
  UPDATE packages SET norrarixid = pnorrarixid, Category = pcategory, clientid = pclientid, description = pdescription,
    packagetype = ppackagetype, placeofdelivery = pplaceofdelivery, placeofreceipt = pplaceofreceipt,
    packagestatus = IF(ppackagestatus = '', packagestatus, ppackagestatus), packageweight = pweight, NoOfPkgs = pNoOfPkgs,
    SerialNo = pSerialNo, ShelfID = pShelfID, WarehouseID = pWarehouseID, SupplierID = pSupplierID, DateReceived = pDateReceived,
    NoOfLocationUnits = pNoOfLocations, PackageValue = pValue
  WHERE packageid = ppackageid;
END //
DELIMITER ;
