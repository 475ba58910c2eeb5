DELIMITER //
CREATE PROCEDURE selectvehiclename()
BEGIN
  SELECT vehiclenameid, vehiclename FROM vehiclenames ORDER BY vehiclename;
END //
DELIMITER ;
