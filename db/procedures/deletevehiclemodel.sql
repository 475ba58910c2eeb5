DELIMITER //
CREATE PROCEDURE deletevehiclemodel(IN pvehiclemodelid INT)
BEGIN
  DELETE FROM vehiclemodels WHERE vehiclemodelid = pvehiclemodelid;
END
 //
DELIMITER ;
