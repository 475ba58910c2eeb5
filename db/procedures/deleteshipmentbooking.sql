DELIMITER //
CREATE PROCEDURE deleteshipmentbooking(IN pbookingid INT)
BEGIN
  UPDATE shipmentcontainers SET BookingID = 0 WHERE BookingID = pbookingid;
  DELETE FROM bookings WHERE bookingid = pbookingid;
END //
DELIMITER ;
