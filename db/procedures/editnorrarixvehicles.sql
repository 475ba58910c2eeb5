DELIMITER //
-- Updates a house's vehicle (AddNorraRixVehicles, Edit then Update).
CREATE PROCEDURE editnorrarixvehicles(IN pnorrarixvehicleid INT, IN pitemid INT, IN pHouseID INT, IN pchasisnumber VARCHAR(100), IN pYearOfManufacture VARCHAR(10),
  IN pCylinderCapacity VARCHAR(50), IN pCondition VARCHAR(50), IN pVehicleType VARCHAR(100), IN pVehicleName VARCHAR(100), IN pModel VARCHAR(100), IN pPackageID INT,
  IN pVehicleDescription VARCHAR(255))
BEGIN
  UPDATE norrarixvehicles SET Itemid = IFNULL(pitemid, 0), HouseID = IFNULL(pHouseID, 0), ChasisNumber = IFNULL(pchasisnumber, ''), YearOfManufacture = IFNULL(pYearOfManufacture, ''),
    CylinderCapacity = IFNULL(pCylinderCapacity, ''), `Condition` = IFNULL(pCondition, ''), VehicleType = IFNULL(pVehicleType, ''), VehicleName = IFNULL(pVehicleName, ''),
    Model = IFNULL(pModel, ''), PackageID = IFNULL(pPackageID, 0), VehicleDescription = IFNULL(pVehicleDescription, '')
  WHERE norrarixvehicleid = pnorrarixvehicleid;
END //
DELIMITER ;
