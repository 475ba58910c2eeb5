DELIMITER //
CREATE PROCEDURE selectVehiclesByHouseID(IN pHouseID INT)
BEGIN
  SELECT norrarixvehicleid, Itemid, ChasisNumber, CylinderCapacity, `Condition`, VehicleType, VehicleName, YearOfManufacture, Model, PackageID, HouseID,
    AssessedFOB, DutyAmount, VehicleDescription
  FROM norrarixvehicles WHERE HouseID = pHouseID ORDER BY norrarixvehicleid;
END //
DELIMITER ;
