DELIMITER //
CREATE PROCEDURE selectloadingbookingbydate(IN pdatefrom DATETIME, IN pdateto DATETIME)
BEGIN
  SELECT b.bookingid, b.BookingNumber, b.shippinglineid, IFNULL(sl.shippinglinename, '') shippinglinename, b.vesselid, IFNULL(v.vesselname, '') vesselname,
    b.clientid, IFNULL(c.clientname, '') clientname, c.clientnumber, b.mainclientid, IFNULL(mc.clientname, '') mainclientname, mc.clientnumber mainclientnumber,
    b.BookingStatus, b.BookingDetails, IFNULL(b.BookingDate, '2001-01-01') BookingDate, b.destinationid, IFNULL(p.portname, '') destinationname, b.BookingCode,
    IFNULL(b.BookingCutOffDate, '2001-01-01') BookingCutOffDate, IFNULL(b.ETD, '2001-01-01') ETD,
    IFNULL(b.GateOpenDate, '2001-01-01') GateOpenDate, IFNULL(b.GateCloseDate, '2001-01-01') GateCloseDate
  FROM bookings b
  LEFT JOIN shippinglines sl ON sl.shippinglineid = b.shippinglineid
  LEFT JOIN vessels v ON v.vesselid = b.vesselid
  LEFT JOIN clients c ON c.ClientId = b.clientid
  LEFT JOIN clients mc ON mc.ClientId = b.mainclientid
  LEFT JOIN ports p ON p.portid = b.destinationid
  WHERE b.BookingNumber <> '' AND DATE(b.BookingDate) BETWEEN DATE(pdatefrom) AND DATE(pdateto)
  ORDER BY b.BookingDate, b.bookingid;
END //
DELIMITER ;
