DELIMITER //
CREATE PROCEDURE addshipmentcontainer(IN pmasterid INT, IN pvolume DECIMAL(14,3), IN pcontainerNumber VARCHAR(50), IN ppackageN VARCHAR(20), IN pgrossWeight DECIMAL(14,3),
  IN pcontainertype VARCHAR(50), IN psealNumber VARCHAR(100), IN pcontainerStatus VARCHAR(50), IN pPackageType VARCHAR(100), IN pDescription VARCHAR(255), IN pNoOfPkgs INT)
BEGIN
  -- One more container of a shipment (master).
  INSERT INTO shipmentcontainers (oceanmasterid, volume, containerNumber, packageN, grossWeight, containertype, sealNumber, containerStatus, PackageType, Description, NoOfPkgs)
  VALUES (pmasterid, IFNULL(pvolume, 0), IFNULL(pcontainerNumber, ''), IFNULL(NULLIF(ppackageN, ''), 0), IFNULL(pgrossWeight, 0), IFNULL(pcontainertype, ''), IFNULL(psealNumber, ''),
    IFNULL(pcontainerStatus, ''), IFNULL(pPackageType, ''), IFNULL(pDescription, ''), IFNULL(pNoOfPkgs, 0));
END //
DELIMITER ;
