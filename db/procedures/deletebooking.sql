DELIMITER //
CREATE PROCEDURE deletebooking(IN pbookingid INT)
BEGIN
  DELETE FROM bookings WHERE bookingid = pbookingid;
END //
DELIMITER ;
