DELIMITER //
-- The models of one vehicle make (a house's vehicles: the model list follows the make picked).
CREATE PROCEDURE selectvehiclemodels(IN pvehiclenameid INT)
BEGIN
  SELECT m.vehiclemodelid, m.vehiclemodel, m.vehiclenameid, IFNULL(n.vehiclename, '') vehiclename
  FROM vehiclemodels m LEFT JOIN vehiclenames n ON n.vehiclenameid = m.vehiclenameid
  WHERE m.vehiclenameid = pvehiclenameid
  ORDER BY m.vehiclemodel;
END //
DELIMITER ;
