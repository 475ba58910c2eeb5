DELIMITER //
-- Saves the registration, description and company-car flag of vehicle pVehicleID. A blank registration (a vehicle
-- object built from its id alone) keeps the stored registration and flag; a blank description keeps the stored one.
CREATE PROCEDURE EditCarnumbers(IN pcarnumber VARCHAR(50), IN pDescription VARCHAR(255), IN pCompanycar TINYINT, IN pVehicleID INT)
BEGIN
  UPDATE log_companyvehicles SET VehicleReg = IF(IFNULL(pcarnumber, '') = '', VehicleReg, pcarnumber),
    VehicleDescription = IF(IFNULL(pDescription, '') = '', VehicleDescription, pDescription), InternalVehicle = IF(IFNULL(pcarnumber, '') = '', InternalVehicle, pCompanycar)
  WHERE VehicleID = pVehicleID;
END //
DELIMITER ;
