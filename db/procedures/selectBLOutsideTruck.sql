DELIMITER //
-- The third party trucks ticked for a house BL with their trips (see AddTransportPaymentTrucks).
CREATE PROCEDURE selectBLOutsideTruck(IN poceanHID INT)
BEGIN
  SELECT TruckID OutsideTruckID, NoOfTrips, NoOfTrips Trips FROM transportpaymenttrucks WHERE norrarixID = poceanHID AND InsideTruck = 0 ORDER BY TransportTruckID;
END //
DELIMITER ;
