DELIMITER //
CREATE PROCEDURE addloadingbooking(IN pBookingNumber VARCHAR(100), IN pShippingLineID INT, IN pVesselID INT, IN pClientID INT, IN pMainClientID INT, IN pLogID INT, IN pBookingStatus VARCHAR(50), IN pBookingDetails VARCHAR(255), IN pBookingDate DATETIME, IN pDestinationID INT, IN pBookingCutOffDate DATETIME, IN pETD DATETIME, IN pGateOpenDate DATETIME, IN pGateCloseDate DATETIME)
BEGIN
  INSERT INTO bookings (BookingNumber, shippinglineid, vesselid, clientid, mainclientid, logid, BookingStatus, BookingDetails, BookingDate,
    destinationid, BookingCutOffDate, ETD, GateOpenDate, GateCloseDate)
  VALUES (pBookingNumber, pShippingLineID, pVesselID, pClientID, pMainClientID, pLogID, pBookingStatus, pBookingDetails, pBookingDate,
    pDestinationID, pBookingCutOffDate, pETD, pGateOpenDate, pGateCloseDate);
  UPDATE bookings SET BookingCode = CONCAT('BK', LPAD(bookingid, 6, '0')) WHERE bookingid = LAST_INSERT_ID();
  SELECT bookingid, BookingCode FROM bookings WHERE bookingid = LAST_INSERT_ID();
END //
DELIMITER ;
