DELIMITER //
-- A container of a log book job (a booking's empty container, or the containers of an export BL).
CREATE PROCEDURE addTransportShipmentcontainer(IN pLogID INT, IN pvolume DECIMAL(14,3), IN pcontainerNumber VARCHAR(50), IN ppackageN VARCHAR(50), IN pgrossWeight DECIMAL(14,3), IN pcontainertype VARCHAR(50),
  IN psealNumber VARCHAR(100), IN pcontainerStatus VARCHAR(50), IN pPackageType VARCHAR(100), IN pDescription VARCHAR(255), IN pNoOfPkgs INT, IN pMasterID INT)
BEGIN
  INSERT INTO shipmentcontainers (LogID, volume, containerNumber, packageN, grossWeight, containertype, sealNumber, containerStatus, PackageType, Description, NoOfPkgs, oceanmasterid)
  VALUES (IFNULL(pLogID, 0), IFNULL(pvolume, 0), pcontainerNumber, IFNULL(CAST(NULLIF(ppackageN, '') AS SIGNED), 0), IFNULL(pgrossWeight, 0), IFNULL(pcontainertype, ''), IFNULL(psealNumber, ''),
    IFNULL(pcontainerStatus, ''), IFNULL(pPackageType, ''), IFNULL(pDescription, ''), IFNULL(pNoOfPkgs, 0), IFNULL(pMasterID, 0));
END //
DELIMITER ;
