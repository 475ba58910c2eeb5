DELIMITER //
CREATE PROCEDURE EditCompanyVehicle(IN pvehicleid INT, IN pvehiclereg VARCHAR(50), IN pInsuranceType VARCHAR(100), IN pvehiclemake VARCHAR(100), IN pchasis VARCHAR(100), IN pInsuranceNo VARCHAR(100), IN pRearTyreSize DECIMAL(10,2), IN pMiddleTyreSize DECIMAL(10,2), IN pFrontTyreSize DECIMAL(10,2), IN pNoOfWheels SMALLINT, IN pNoOfAxis SMALLINT, IN pVehHeight DECIMAL(10,2), IN pVehWidth DECIMAL(10,2), IN pVehLength DECIMAL(10,2), IN pVehicleType VARCHAR(50), IN pYearOfManuf INT, IN pCountryOfOrigin VARCHAR(100), IN pColour VARCHAR(50), IN pemployeeUserId INT, IN pRoadWorthinessNo VARCHAR(100), IN pVehicleCompanyNo VARCHAR(50), IN pWeightNVW DECIMAL(12,2), IN pPermAxleLoadRear DECIMAL(12,2), IN pPermAxleLoadMiddle DECIMAL(12,2), IN pPermAxleLoadFront DECIMAL(12,2), IN pWeightGVW DECIMAL(12,2), IN pPermanentCapacityLoad DECIMAL(12,2), IN pNoOfPersons SMALLINT, IN pEngineMake VARCHAR(100), IN pEngineNo VARCHAR(100), IN pEngineNoOfClys SMALLINT, IN pHP VARCHAR(50), IN pFUEL VARCHAR(50), IN pvehicleUse VARCHAR(50), IN pinternalVehicle TINYINT(1), IN pVehicleStatus VARCHAR(50), IN pUserID INT, IN pEmployeeID INT)
BEGIN
  UPDATE log_companyvehicles SET
    VehicleReg = IFNULL(pvehiclereg, ''),
    InsuranceType = IFNULL(pInsuranceType, ''),
    VehicleMake = IFNULL(pvehiclemake, ''),
    Chasis = IFNULL(pchasis, ''),
    InsuranceNo = IFNULL(pInsuranceNo, ''),
    RearTyreSize = IFNULL(pRearTyreSize, 0),
    MiddleTyreSize = IFNULL(pMiddleTyreSize, 0),
    FrontTyreSize = IFNULL(pFrontTyreSize, 0),
    NoOfWheels = IFNULL(pNoOfWheels, 0),
    NoOfAxis = IFNULL(pNoOfAxis, 0),
    VehHeight = IFNULL(pVehHeight, 0),
    VehWidth = IFNULL(pVehWidth, 0),
    VehLength = IFNULL(pVehLength, 0),
    VehicleType = IFNULL(pVehicleType, ''),
    YearOfManuf = IFNULL(pYearOfManuf, 0),
    CountryOfOrigin = IFNULL(pCountryOfOrigin, ''),
    Colour = IFNULL(pColour, ''),
    employeeUserID = IFNULL(pemployeeUserId, 0),
    RoadWorthinessCertNo = IFNULL(pRoadWorthinessNo, ''),
    VehicleCompanyNo = IFNULL(pVehicleCompanyNo, ''),
    WeightNVW = IFNULL(pWeightNVW, 0),
    PermAxleLoadRear = IFNULL(pPermAxleLoadRear, 0),
    PermAxleLoadMiddle = IFNULL(pPermAxleLoadMiddle, 0),
    PermAxleLoadFront = IFNULL(pPermAxleLoadFront, 0),
    WeightGVW = IFNULL(pWeightGVW, 0),
    PermanentCapacityLoad = IFNULL(pPermanentCapacityLoad, 0),
    NoOfPersons = IFNULL(pNoOfPersons, 0),
    EngineMake = IFNULL(pEngineMake, ''),
    EngineNo = IFNULL(pEngineNo, ''),
    EngineNoOfClys = IFNULL(pEngineNoOfClys, 0),
    HP = IFNULL(pHP, ''),
    Fuel = IFNULL(pFUEL, ''),
    VehicleUse = IFNULL(pvehicleUse, ''),
    InternalVehicle = IFNULL(pinternalVehicle, 0),
    VehicleStatus = IFNULL(pVehicleStatus, '')
  WHERE VehicleID = pvehicleid;
END //
DELIMITER ;
