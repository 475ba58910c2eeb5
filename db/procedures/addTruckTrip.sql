DELIMITER //
-- Records the trips of truck pTruckID on pTripDate: a new row when pTruckTripID is 0, else that row.
CREATE PROCEDURE addTruckTrip(IN pTruckID INT, IN puserid INT, IN pTrips INT, IN pTripDate DATE, IN pTripStatus VARCHAR(50),
  IN pLocation VARCHAR(150), IN pTruckTripID INT)
BEGIN
  IF pTruckTripID = 0 THEN
    INSERT INTO TruckTrips (TruckID, userid, Trips, TripDate, TripStatus, Location)
    VALUES (pTruckID, puserid, pTrips, pTripDate, IFNULL(pTripStatus, ''), IFNULL(pLocation, ''));
  ELSE
    UPDATE TruckTrips SET TruckID = pTruckID, userid = puserid, Trips = pTrips, TripDate = pTripDate, TripStatus = IFNULL(pTripStatus, ''),
      Location = IFNULL(pLocation, '')
    WHERE TruckTripid = pTruckTripID;
  END IF;
END //
DELIMITER ;
