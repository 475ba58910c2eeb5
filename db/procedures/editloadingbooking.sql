DELIMITER //
CREATE PROCEDURE editloadingbooking(IN pbookingid INT, IN pBookingNumber VARCHAR(100), IN pShippingLineID INT, IN pVesselID INT, IN pClientID INT, IN pMainClientID INT, IN pLogID INT, IN pBookingStatus VARCHAR(50), IN pBookingDetails VARCHAR(255), IN pBookingDate DATETIME, IN pDestinationID INT, IN pBookingCutOffDate DATETIME, IN pETD DATETIME, IN pGateOpenDate DATETIME, IN pGateCloseDate DATETIME)
BEGIN
  UPDATE bookings SET BookingNumber = pBookingNumber, shippinglineid = pShippingLineID, vesselid = pVesselID, clientid = pClientID,
    mainclientid = pMainClientID, logid = pLogID, BookingStatus = pBookingStatus, BookingDetails = pBookingDetails, BookingDate = pBookingDate,
    destinationid = pDestinationID, BookingCutOffDate = pBookingCutOffDate, ETD = pETD, GateOpenDate = pGateOpenDate, GateCloseDate = pGateCloseDate
  WHERE bookingid = pbookingid;
END //
DELIMITER ;
