DELIMITER //
-- Truck Trips: each truck's trips of each month of the period.
CREATE PROCEDURE selectTruckMonthTrip(IN pdate DATE, IN pdate1 DATE)
BEGIN
  SELECT v.VehicleReg carnumber, SUM(t.Trips) Trips, MIN(t.TripDate) TripDate, DATE_FORMAT(MIN(t.TripDate), '%M %Y') TripMonth
  FROM TruckTrips t INNER JOIN log_companyvehicles v ON v.VehicleID = t.TruckID
  WHERE t.TripDate BETWEEN pdate AND pdate1
  GROUP BY v.VehicleReg, YEAR(t.TripDate), MONTH(t.TripDate)
  ORDER BY TripDate, v.VehicleReg;
END //
DELIMITER ;
