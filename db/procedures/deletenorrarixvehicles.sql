DELIMITER //
-- Removes a house's vehicle (AddNorraRixVehicles, Delete).
CREATE PROCEDURE deletenorrarixvehicles(IN pnorrarixvehicleid INT)
BEGIN
  DELETE FROM norrarixvehicles WHERE norrarixvehicleid = pnorrarixvehicleid;
END //
DELIMITER ;
