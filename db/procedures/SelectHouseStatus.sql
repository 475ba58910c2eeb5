DELIMITER //
CREATE PROCEDURE SelectHouseStatus(IN pOceanmasterID INT)
BEGIN
  -- The status of the first house bill of lading under a master: its container status and its tracking status.
  SELECT ContainerStatus HouseStatus, trackingstatus TrackingStatus FROM norrarix WHERE oceanmasterid = pOceanmasterID ORDER BY norrarixid LIMIT 1;
END //
DELIMITER ;
