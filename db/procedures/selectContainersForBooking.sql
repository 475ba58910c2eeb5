DELIMITER //
-- Shipment Booking: the containers in the yards that no shipment booking holds yet (the Booking List put them there), to be
-- booked on the line's booking.
CREATE PROCEDURE selectContainersForBooking()
BEGIN
  SELECT yc.yardContainerID, yc.containerid containerID, IFNULL(sc.containerNumber, '') ContainerNumber, IFNULL(sc.containerStatus, '') cStatus,
    yc.logID, yc.YardID, IFNULL(y.yardname, '') yName, IFNULL(sa.shippingagentname, '') YardType, yc.ClientID, IFNULL(c.clientname, '') ClientName
  FROM yardcontainers yc
    INNER JOIN shipmentcontainers sc ON sc.shipmentcontainerid = yc.containerid
    LEFT JOIN companyyards y ON y.yardID = yc.YardID
    LEFT JOIN shippingagents sa ON sa.shippingagentid = y.shippingagentID
    LEFT JOIN clients c ON c.ClientId = yc.ClientID
  WHERE yc.BookID = 0
  ORDER BY y.yardname, sc.containerNumber;
END //
DELIMITER ;
