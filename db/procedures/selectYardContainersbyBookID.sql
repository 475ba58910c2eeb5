DELIMITER //
-- Shipment Booking: the yard containers booked on a shipment booking, with whether their export permit is taken.
CREATE PROCEDURE selectYardContainersbyBookID(IN pBookID INT)
BEGIN
  SELECT yc.yardContainerID, yc.containerid containerID, IFNULL(sc.containerNumber, '') ContainerNumber, IFNULL(sc.containerStatus, '') cStatus,
    IFNULL(sc.containerStatus, '') Containerstatus, IFNULL(sc.ContainerPermit, 0) ContainerPermit, yc.logID, yc.YardID, IFNULL(y.yardname, '') YardName,
    IFNULL(sa.shippingagentname, '') ShippingagentName, yc.ClientID, IFNULL(c.clientname, '') ClientName, IFNULL(yc.DateIn, NOW()) DateIn,
    IFNULL(yc.ExpectedDateOut, NOW()) ExpectedDateOut, IFNULL(yc.ExpectedDateOut, NOW()) ActualDateOut, yc.Details yardCompanyDetails
  FROM yardcontainers yc
    LEFT JOIN shipmentcontainers sc ON sc.shipmentcontainerid = yc.containerid
    LEFT JOIN companyyards y ON y.yardID = yc.YardID
    LEFT JOIN shippingagents sa ON sa.shippingagentid = y.shippingagentID
    LEFT JOIN clients c ON c.ClientId = yc.ClientID
  WHERE yc.BookID = pBookID AND pBookID <> 0
  ORDER BY sc.containerNumber;
END //
DELIMITER ;
