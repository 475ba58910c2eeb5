DELIMITER //
CREATE PROCEDURE deletevehiclename(IN pvehiclenameid INT)
BEGIN
  DELETE FROM vehiclenames WHERE vehiclenameid = pvehiclenameid;
END
 //
DELIMITER ;
