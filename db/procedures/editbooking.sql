DELIMITER //
CREATE PROCEDURE editbooking(IN plogid INT, IN pNumberBooked INT, IN pNumberReceived INT, IN pBookingDate DATETIME, IN pEndDate DATETIME)
BEGIN
  UPDATE bookings SET NumberBooked = pNumberBooked, NumberReceived = pNumberReceived, BookingDate = pBookingDate, EndDate = pEndDate
  WHERE logid = plogid;
END //
DELIMITER ;
