DELIMITER //
CREATE PROCEDURE editExportVehicle(IN pvehicleID INT, IN pvehiclenumber VARCHAR(50), IN pvehicleNameID INT, IN pchasis VARCHAR(100))
BEGIN
  UPDATE exportvehicles SET vehicleNumber = pvehiclenumber, vehiclenameID = IFNULL(pvehicleNameID, 0), chasis = IFNULL(pchasis, '') WHERE vehicleID = pvehicleID;
END //
DELIMITER ;
