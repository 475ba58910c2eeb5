DELIMITER //
CREATE PROCEDURE deleteTruckTrip(IN pTruckTripid INT)
BEGIN
  DELETE FROM TruckTrips WHERE TruckTripid = pTruckTripid;
END //
DELIMITER ;
