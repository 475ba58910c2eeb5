DELIMITER //
-- Terminal: the containers at one terminal.
CREATE PROCEDURE selectterminalContainersbyterminalID(IN pterminalID INT)
BEGIN
  SELECT tc.terminalContainerID, IFNULL(tc.ActualDateOut, NOW()) ActualDateOut, tc.containerID, IFNULL(sc.containerNumber, '') ContainerNumber,
    IFNULL(sc.containerStatus, '') Containerstatus, tc.logID, IFNULL(tc.ExpectedDateOut, NOW()) ExpectedDateOut, IFNULL(tc.DateIn, NOW()) DateIn, tc.terminalID,
    IFNULL(t.terminalname, '') terminalName, tc.ClientID, IFNULL(c.clientname, '') ClientName, tc.Details terminalCompanyDetails, tc.BookingID,
    IFNULL(b.clientid, 0) BookedClientID, IFNULL(bc.clientname, '') BookedClient, IFNULL(b.BookingNumber, '') BookingNumber
  FROM terminalcontainers tc
    LEFT JOIN terminals t ON t.terminalid = tc.terminalID
    LEFT JOIN shipmentcontainers sc ON sc.shipmentcontainerid = tc.containerID
    LEFT JOIN clients c ON c.ClientId = tc.ClientID
    LEFT JOIN bookings b ON b.bookingid = tc.BookingID
    LEFT JOIN clients bc ON bc.ClientId = b.clientid
  WHERE tc.ActualDateOut IS NULL AND tc.terminalID = pterminalID
  ORDER BY tc.ExpectedDateOut;
END //
DELIMITER ;
