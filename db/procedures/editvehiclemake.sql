DELIMITER //
CREATE PROCEDURE editvehiclemake(IN pvehiclenameid INT, IN pvehiclename VARCHAR(100))
BEGIN
  UPDATE vehiclenames SET vehiclename = pvehiclename WHERE vehiclenameid = pvehiclenameid;
END
 //
DELIMITER ;
