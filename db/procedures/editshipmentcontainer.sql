DELIMITER //
CREATE PROCEDURE editshipmentcontainer(IN pcontainerid INT, IN pmasterid INT, IN ppackageN VARCHAR(20), IN pgrossWeight DECIMAL(14,3), IN pcontainertype VARCHAR(50),
  IN psealNumber VARCHAR(100), IN pcontainerStatus VARCHAR(50), IN pcontainerNumber VARCHAR(50), IN pvolume DECIMAL(14,3), IN pPackageType VARCHAR(100),
  IN pDescription VARCHAR(255), IN pNoOfPkgs INT)
BEGIN
  -- One container of a shipment as its containers screen updates it.
  UPDATE shipmentcontainers SET oceanmasterid = pmasterid, packageN = IFNULL(NULLIF(ppackageN, ''), 0), grossWeight = IFNULL(pgrossWeight, 0), containertype = IFNULL(pcontainertype, ''),
    sealNumber = IFNULL(psealNumber, ''), containerStatus = IFNULL(pcontainerStatus, ''), containerNumber = IFNULL(pcontainerNumber, ''), volume = IFNULL(pvolume, 0),
    PackageType = IFNULL(pPackageType, ''), Description = IFNULL(pDescription, ''), NoOfPkgs = IFNULL(pNoOfPkgs, 0)
  WHERE shipmentcontainerid = pcontainerid;
END //
DELIMITER ;
