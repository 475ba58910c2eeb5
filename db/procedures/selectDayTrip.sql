DELIMITER //
-- Truck Trips: the trips each truck made a day (Update Truck Trips) in the period.
CREATE PROCEDURE selectDayTrip(IN pdate DATE, IN pdate1 DATE)
BEGIN
  SELECT v.VehicleReg carnumber, t.Trips, t.TripDate, DAYNAME(t.TripDate) TripDay, CONCAT('Week ', WEEK(t.TripDate, 1)) TripWeek, DAYOFMONTH(t.TripDate) TDay, t.TripStatus
  FROM TruckTrips t INNER JOIN log_companyvehicles v ON v.VehicleID = t.TruckID
  WHERE t.TripDate BETWEEN pdate AND pdate1
  ORDER BY t.TripDate, v.VehicleReg;
END //
DELIMITER ;
