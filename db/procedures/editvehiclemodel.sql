DELIMITER //
CREATE PROCEDURE editvehiclemodel(IN pvehiclemodelid INT, IN pvehiclemodel VARCHAR(100), IN pvehiclemakeid INT)
BEGIN
  UPDATE vehiclemodels SET vehiclemodel = pvehiclemodel, vehiclenameid = pvehiclemakeid WHERE vehiclemodelid = pvehiclemodelid;
END
 //
DELIMITER ;
