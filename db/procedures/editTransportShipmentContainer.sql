DELIMITER //
CREATE PROCEDURE editTransportShipmentContainer(IN pcontainerid INT, IN pLogID INT, IN ppackageN VARCHAR(50), IN pgrossWeight DECIMAL(14,3), IN pcontainertype VARCHAR(50), IN psealNumber VARCHAR(100),
  IN pcontainerStatus VARCHAR(50), IN pcontainerNumber VARCHAR(50), IN pvolume DECIMAL(14,3), IN pPackageType VARCHAR(100), IN pDescription VARCHAR(255), IN pNoOfPkgs INT, IN pMasterID INT)
BEGIN
  UPDATE shipmentcontainers SET LogID = IFNULL(pLogID, LogID), packageN = IFNULL(CAST(NULLIF(ppackageN, '') AS SIGNED), 0), grossWeight = IFNULL(pgrossWeight, 0), containertype = IFNULL(pcontainertype, ''),
    sealNumber = IFNULL(psealNumber, ''), containerStatus = IFNULL(pcontainerStatus, ''), containerNumber = pcontainerNumber, volume = IFNULL(pvolume, 0),
    PackageType = IFNULL(pPackageType, ''), Description = IFNULL(pDescription, ''), NoOfPkgs = IFNULL(pNoOfPkgs, 0), oceanmasterid = IFNULL(pMasterID, oceanmasterid)
  WHERE shipmentcontainerid = pcontainerid;
END //
DELIMITER ;
