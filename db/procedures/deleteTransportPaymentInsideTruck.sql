DELIMITER //
-- Transport payment request (Trucks form): a company truck unticked leaves the house BL's request.
CREATE PROCEDURE deleteTransportPaymentInsideTruck(IN pnorrarixID INT, IN pTruckID INT)
BEGIN
  DELETE FROM transportpaymenttrucks WHERE norrarixID = pnorrarixID AND TruckID = pTruckID AND InsideTruck = 1;
END //
DELIMITER ;
