DELIMITER //
CREATE PROCEDURE deletevessel(IN pvesselid INT)
BEGIN
  DELETE FROM vessels WHERE vesselid = pvesselid;
END //
DELIMITER ;
