DELIMITER //
-- A vehicle for re-exports. pkgReExportVehicle.vb passes pvehiclenumberBack too, from no screen; UIReExportVehicles'
-- call (pkgReExportDriver.vb) is the one served.
CREATE PROCEDURE addExportVehicle(IN pvehiclenumber VARCHAR(50), IN pvehicleNameID INT, IN pchasis VARCHAR(100))
BEGIN
  INSERT INTO exportvehicles (vehicleNumber, vehiclenameID, chasis) VALUES (pvehiclenumber, IFNULL(pvehicleNameID, 0), IFNULL(pchasis, ''));
END //
DELIMITER ;
