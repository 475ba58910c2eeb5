DELIMITER //
-- Shipyard: the containers placed in the yards marked ShipYard, with the export permit each is on.
CREATE PROCEDURE selectShipYardContainers()
BEGIN
  SELECT yc.yardContainerID shipyardContainerID, IFNULL(yc.ExpectedDateOut, CURDATE()) ActualDateOut, yc.containerid containerID, IFNULL(sc.containerNumber, '') ContainerNumber,
    IFNULL(sc.containerStatus, '') Containerstatus, yc.logID, IFNULL(yc.ExpectedDateOut, CURDATE()) ExpectedDateOut, IFNULL(yc.DateIn, CURDATE()) DateIn, yc.YardID,
    IFNULL(y.yardname, '') YardName, IFNULL(sa.shippingagentname, '') ShippingagentName, yc.ClientID, IFNULL(c.clientname, '') ClientName, yc.Details shipyardDetails,
    yc.BookID LoadingBookingID, IFNULL(bc.clientname, '') BookedClient, IFNULL(b.BookingNumber, '') BookingNumber, yc.ExportPermitID, IFNULL(ep.DeclarationNo, '') DeclarationNo, IFNULL(ep.permitNumber, '') PermitNumber
  FROM yardcontainers yc
    INNER JOIN companyyards y ON y.yardID = yc.YardID AND y.ShipYard = 1
    LEFT JOIN shipmentcontainers sc ON sc.shipmentcontainerid = yc.containerid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = y.shippingagentID
    LEFT JOIN clients c ON c.ClientId = yc.ClientID
    LEFT JOIN bookings b ON b.bookingid = yc.BookID
    LEFT JOIN clients bc ON bc.ClientId = b.clientid
    LEFT JOIN exportpermits ep ON ep.exportPermitID = yc.ExportPermitID
  WHERE 1 = 1
  ORDER BY yc.ExpectedDateOut, yc.yardContainerID;
END //
DELIMITER ;
