DELIMITER //
-- Export Permit: the containers in the yards that no export permit holds yet, to be put on the permit picked.
CREATE PROCEDURE selectContainersForPermit()
BEGIN
  SELECT yc.yardContainerID, yc.containerid containerID, IFNULL(sc.containerNumber, '') ContainerNumber, IFNULL(sc.containerStatus, '') cStatus,
    yc.logID, yc.YardID, IFNULL(y.yardname, '') yName, IFNULL(sa.shippingagentname, '') YardType, yc.ClientID, IFNULL(c.clientname, '') ClientName,
    yc.BookID LoadingBookingID
  FROM yardcontainers yc
    INNER JOIN shipmentcontainers sc ON sc.shipmentcontainerid = yc.containerid
    LEFT JOIN companyyards y ON y.yardID = yc.YardID
    LEFT JOIN shippingagents sa ON sa.shippingagentid = y.shippingagentID
    LEFT JOIN clients c ON c.ClientId = yc.ClientID
  WHERE yc.ExportPermitID = 0
  ORDER BY y.yardname, sc.containerNumber;
END //
DELIMITER ;
