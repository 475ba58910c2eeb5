DELIMITER //
-- Booking Reports, print: the containers of the bookings marked for the print list (setbookingprintlist), with the booking's
-- client and destination.
CREATE PROCEDURE SelectBookingContainersPrintList()
BEGIN
  SELECT b.BookingNumber, sc.containerNumber ContainerNumber, IFNULL(c.clientname, '') ClientName, IFNULL(p.portname, '') Destination
  FROM bookings b
    INNER JOIN shipmentcontainers sc ON sc.BookingID = b.bookingid
    LEFT JOIN clients c ON c.ClientId = b.clientid
    LEFT JOIN ports p ON p.portid = b.destinationid
  WHERE b.PrintList = 1
  ORDER BY b.BookingNumber, sc.containerNumber;
END //
DELIMITER ;
