DELIMITER //
CREATE PROCEDURE addvehiclemodel(IN pvehiclemodel VARCHAR(100), IN pvehiclemakeid INT)
BEGIN
  INSERT INTO vehiclemodels (vehiclemodel, vehiclenameid) VALUES (pvehiclemodel, pvehiclemakeid);
END
 //
DELIMITER ;
