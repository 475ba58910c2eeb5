DELIMITER //
CREATE PROCEDURE selectDefaultingYardContainers()
BEGIN
  SELECT yc.yardContainerID, IFNULL(yc.ExpectedDateOut, CURDATE()) ActualDateOut, yc.containerid containerID, IFNULL(sc.containerNumber, '') ContainerNumber,
    IFNULL(sc.containerStatus, '') Containerstatus, yc.logID, IFNULL(yc.ExpectedDateOut, CURDATE()) ExpectedDateOut, IFNULL(yc.DateIn, CURDATE()) DateIn, yc.YardID,
    IFNULL(y.yardname, '') YardName, IFNULL(sa.shippingagentname, '') ShippingagentName, yc.ClientID, IFNULL(c.clientname, '') ClientName, yc.Details yardCompanyDetails
  FROM yardcontainers yc
    LEFT JOIN shipmentcontainers sc ON sc.shipmentcontainerid = yc.containerid
    LEFT JOIN companyyards y ON y.yardID = yc.YardID
    LEFT JOIN shippingagents sa ON sa.shippingagentid = y.shippingagentID
    LEFT JOIN clients c ON c.ClientId = yc.ClientID
  WHERE yc.ExpectedDateOut < NOW()
  ORDER BY yc.ExpectedDateOut;
END //
DELIMITER ;
