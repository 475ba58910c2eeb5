DELIMITER //
-- A vehicle shipped under a house (the cars list of Import AWB / BL, the Cargo screen and Track Port Activities).
CREATE PROCEDURE addnorrarixvehicles(IN pItemId INT, IN pHouseID INT, IN pChasisNumber VARCHAR(100), IN pPackageID INT, IN pYearOfManufacture VARCHAR(10),
  IN pCylinderCapacity VARCHAR(50), IN pCondition VARCHAR(50), IN pVehicleType VARCHAR(100), IN pVehicleName VARCHAR(100), IN pModel VARCHAR(100), IN pVehicleDescription VARCHAR(255))
BEGIN
  INSERT INTO norrarixvehicles (Itemid, HouseID, ChasisNumber, PackageID, YearOfManufacture, CylinderCapacity, `Condition`, VehicleType, VehicleName, Model, VehicleDescription)
  VALUES (IFNULL(pItemId, 0), IFNULL(pHouseID, 0), IFNULL(pChasisNumber, ''), IFNULL(pPackageID, 0), IFNULL(pYearOfManufacture, ''), IFNULL(pCylinderCapacity, ''),
    IFNULL(pCondition, ''), IFNULL(pVehicleType, ''), IFNULL(pVehicleName, ''), IFNULL(pModel, ''), IFNULL(pVehicleDescription, ''));
END //
DELIMITER ;
