DELIMITER //
CREATE PROCEDURE selectBookingContainersByID(IN pBookingID INT)
BEGIN
  SELECT sc.packageN PackageQty, b.BookingNumber, sc.containerNumber containernumber, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientname, '') clientname,
    sc.Description packageDescription, b.BookingCode, IFNULL(mc.clientname, '') MainClient, IFNULL(p.portname, '') portName, IFNULL(v.vesselname, '') vesselName,
    sc.sealNumber SealNumber, sc.grossWeight GrossWeight, sc.volume Volume, sc.containertype ContainerType, sc.containerStatus ContainerStatus
  FROM bookings b
    INNER JOIN shipmentcontainers sc ON sc.BookingID = b.bookingid
    LEFT JOIN clients c ON c.ClientId = b.clientid
    LEFT JOIN clients mc ON mc.ClientId = b.mainclientid
    LEFT JOIN ports p ON p.portid = b.destinationid
    LEFT JOIN vessels v ON v.vesselid = b.vesselid
  WHERE b.bookingid = pBookingID;
END //
DELIMITER ;
