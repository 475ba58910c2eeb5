DELIMITER //
-- Transport payment request (Trucks form): a third party truck unticked leaves the house BL's request.
CREATE PROCEDURE deleteTransportPaymentTruck(IN pnorrarixID INT, IN pTruckID INT)
BEGIN
  DELETE FROM transportpaymenttrucks WHERE norrarixID = pnorrarixID AND TruckID = pTruckID AND InsideTruck = 0;
END //
DELIMITER ;
