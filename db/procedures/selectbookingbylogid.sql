DELIMITER //
CREATE PROCEDURE selectbookingbylogid(IN plogid INT)
BEGIN
  SELECT bookingid, logid, NumberBooked, NumberReceived, IFNULL(BookingDate, '2001-01-01') BookingDate, IFNULL(EndDate, '2001-01-01') EndDate
  FROM bookings WHERE logid = plogid;
END //
DELIMITER ;
