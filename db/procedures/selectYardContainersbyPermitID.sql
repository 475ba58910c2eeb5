DELIMITER //
-- Export Permit: the yard containers on a permit (its id comes as pBookID), with whether the container's permit is taken.
CREATE PROCEDURE selectYardContainersbyPermitID(IN pBookID INT)
BEGIN
  SELECT yc.yardContainerID, yc.containerid containerID, IFNULL(sc.containerNumber, '') ContainerNumber, IFNULL(sc.containerStatus, '') cStatus,
    IFNULL(sc.ContainerPermit, 0) ContainerPermit, yc.logID, yc.YardID, IFNULL(y.yardname, '') YardName, yc.ClientID, IFNULL(c.clientname, '') ClientName
  FROM yardcontainers yc
    LEFT JOIN shipmentcontainers sc ON sc.shipmentcontainerid = yc.containerid
    LEFT JOIN companyyards y ON y.yardID = yc.YardID
    LEFT JOIN clients c ON c.ClientId = yc.ClientID
  WHERE yc.ExportPermitID = pBookID AND pBookID <> 0
  ORDER BY sc.containerNumber;
END //
DELIMITER ;
