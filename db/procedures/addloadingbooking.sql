DELIMITER //
-- A shipment booking; dates the screen leaves unset (Shipment Booking saves none until its Update) are kept empty.
CREATE PROCEDURE addloadingbooking(IN pBookingNumber VARCHAR(100), IN pShippingLineID INT, IN pVesselID INT, IN pClientID INT, IN pMainClientID INT, IN pLogID INT, IN pBookingStatus VARCHAR(50), IN pBookingDetails VARCHAR(255), IN pBookingDate DATETIME, IN pDestinationID INT, IN pBookingCutOffDate DATETIME, IN pETD DATETIME, IN pGateOpenDate DATETIME, IN pGateCloseDate DATETIME)
BEGIN
  INSERT INTO bookings (BookingNumber, shippinglineid, vesselid, clientid, mainclientid, logid, BookingStatus, BookingDetails, BookingDate,
    destinationid, BookingCutOffDate, ETD, GateOpenDate, GateCloseDate)
  VALUES (pBookingNumber, pShippingLineID, pVesselID, pClientID, pMainClientID, pLogID, pBookingStatus, pBookingDetails, pBookingDate,
    pDestinationID, IF(pBookingCutOffDate > '1900-01-01', pBookingCutOffDate, NULL), IF(pETD > '1900-01-01', pETD, NULL),
    IF(pGateOpenDate > '1900-01-01', pGateOpenDate, NULL), IF(pGateCloseDate > '1900-01-01', pGateCloseDate, NULL));
  UPDATE bookings SET BookingCode = CONCAT('BK', LPAD(bookingid, 6, '0')) WHERE bookingid = LAST_INSERT_ID();
  SELECT bookingid, BookingCode FROM bookings WHERE bookingid = LAST_INSERT_ID();
END //
DELIMITER ;
