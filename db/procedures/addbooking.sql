DELIMITER //
CREATE PROCEDURE addbooking(IN plogid INT, IN pNumberBooked INT, IN pNumberReceived INT, IN pBookingDate DATETIME, IN pEndDate DATETIME)
BEGIN
  INSERT INTO bookings (logid, NumberBooked, NumberReceived, BookingDate, EndDate)
  VALUES (plogid, pNumberBooked, pNumberReceived, pBookingDate, pEndDate);
END //
DELIMITER ;
