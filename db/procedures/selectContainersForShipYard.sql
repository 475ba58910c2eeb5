DELIMITER //
-- Containers in the (non-ship) yards that can be moved to a shipyard.
CREATE PROCEDURE selectContainersForShipYard()
BEGIN
  SELECT yc.yardContainerID, yc.containerid containerID, IFNULL(sc.containerNumber, '') ContainerNumber, IFNULL(sc.containerStatus, '') cStatus,
    yc.logID, yc.YardID, IFNULL(y.yardname, '') yName, IFNULL(sa.shippingagentname, '') YardType, yc.ClientID, IFNULL(c.clientname, '') ClientName,
    yc.BookID, IFNULL(b.BookingNumber, '') BookingNumber, 0 ExportPermitID, '' PermitNumber
  FROM yardcontainers yc
    LEFT JOIN shipmentcontainers sc ON sc.shipmentcontainerid = yc.containerid
    LEFT JOIN companyyards y ON y.yardID = yc.YardID
    LEFT JOIN shippingagents sa ON sa.shippingagentid = y.shippingagentID
    LEFT JOIN clients c ON c.ClientId = yc.ClientID
    LEFT JOIN bookings b ON b.bookingid = yc.BookID
  WHERE IFNULL(y.ShipYard, 0) = 0
  ORDER BY ContainerNumber;
END //
DELIMITER ;
