DELIMITER //
CREATE PROCEDURE setbookingprintlist(IN pbookingid INT, IN pInOut TINYINT(1))
BEGIN
  UPDATE bookings SET PrintList = pInOut WHERE bookingid = pbookingid;
END //
DELIMITER ;
