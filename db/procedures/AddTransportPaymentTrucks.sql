DELIMITER //
-- Transport payment request (Trucks form), Save: the third party truck ticked for the house BL with its trips (kept once a truck).
CREATE PROCEDURE AddTransportPaymentTrucks(IN pnorrarixID INT, IN pTrips INT, IN pTruckID INT)
BEGIN
  UPDATE transportpaymenttrucks SET NoOfTrips = IFNULL(pTrips, 0) WHERE norrarixID = pnorrarixID AND TruckID = pTruckID AND InsideTruck = 0;
  IF ROW_COUNT() = 0 AND NOT EXISTS (SELECT 1 FROM transportpaymenttrucks WHERE norrarixID = pnorrarixID AND TruckID = pTruckID AND InsideTruck = 0) THEN
    INSERT INTO transportpaymenttrucks (norrarixID, TruckID, InsideTruck, NoOfTrips) VALUES (pnorrarixID, pTruckID, 0, IFNULL(pTrips, 0));
  END IF;
END //
DELIMITER ;
