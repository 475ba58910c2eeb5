DELIMITER //
CREATE PROCEDURE selectterminalContainers()
BEGIN
  SELECT tc.terminalContainerID, tc.terminalID, IFNULL(t.terminalname, '') terminalName, tc.containerID, IFNULL(sc.containerNumber, '') ContainerNumber,
    IFNULL(sc.containerStatus, '') Containerstatus, tc.logID, IFNULL(tc.DateIn, NOW()) DateIn, IFNULL(tc.ExpectedDateOut, NOW()) ExpectedDateOut,
    IFNULL(tc.ActualDateOut, NOW()) ActualDateOut, tc.ClientID, IFNULL(c.clientname, '') ClientName, tc.Details terminalCompanyDetails,
    tc.BookingID, IFNULL(b.BookingNumber, '') BookingNumber, IFNULL(b.clientid, 0) BookedClientID, IFNULL(bc.clientname, '') BookedClient
  FROM terminalcontainers tc
    LEFT JOIN terminals t ON t.terminalid = tc.terminalID
    LEFT JOIN shipmentcontainers sc ON sc.shipmentcontainerid = tc.containerID
    LEFT JOIN clients c ON c.ClientId = tc.ClientID
    LEFT JOIN bookings b ON b.bookingid = tc.BookingID
    LEFT JOIN clients bc ON bc.ClientId = b.clientid
  WHERE tc.ActualDateOut IS NULL
  ORDER BY tc.ExpectedDateOut;
END //
DELIMITER ;
