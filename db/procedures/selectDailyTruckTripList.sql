DELIMITER //
-- Every company vehicle with its trips on pdate (TruckTripid 0 where none is recorded yet).
CREATE PROCEDURE selectDailyTruckTripList(IN pdate DATE)
BEGIN
  SELECT IFNULL(t.TruckTripid, 0) TruckTripid, IFNULL(t.Trips, 0) Trips, v.VehicleID CarID, v.VehicleReg Carnumber,
    IFNULL(t.TripStatus, v.VehicleStatus) TripStatus, IFNULL(t.Location, IFNULL(d.transportdestination, '')) Location,
    IFNULL(t.TripDate, pdate) TripDate, IFNULL(t.userid, 0) userid
  FROM log_companyvehicles v
    LEFT JOIN TruckTrips t ON t.TruckID = v.VehicleID AND t.TripDate = pdate
    LEFT JOIN transportdestination d ON d.transportdestinationID = v.VehicleLocationID
  ORDER BY v.VehicleReg;
END //
DELIMITER ;
