DELIMITER //
-- The company trucks ticked for a house BL with their trips (see AddTransportPaymentInsideTrucks).
CREATE PROCEDURE selectBLInsideTruck(IN poceanHID INT)
BEGIN
  SELECT TruckID CarID, NoOfTrips FROM transportpaymenttrucks WHERE norrarixID = poceanHID AND InsideTruck = 1 ORDER BY TransportTruckID;
END //
DELIMITER ;
