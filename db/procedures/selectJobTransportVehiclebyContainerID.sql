DELIMITER //
CREATE PROCEDURE selectJobTransportVehiclebyContainerID(IN pLogID INT, IN pContainerID INT)
BEGIN
  SELECT v.VehicleJobID, v.logID, v.VehicleID, v.CarNumber, v.DriverID driverID, IFNULL(e.employeename, v.Driver) EmployeeName, v.YardID,
    IFNULL(y.yardname, '') YardName, v.ClientID, IFNULL(c.clientname, '') ClientName, v.Direction, v.VehicleJobDate, v.ContainerID,
    IFNULL(sc.containerNumber, '') ContainerNumber, v.JobDone
  FROM logvehicles v
    LEFT JOIN employees e ON e.employeeid = v.DriverID
    LEFT JOIN companyyards y ON y.yardID = v.YardID
    LEFT JOIN clients c ON c.ClientId = v.ClientID
    LEFT JOIN shipmentcontainers sc ON sc.shipmentcontainerid = v.ContainerID
  WHERE v.logID = pLogID AND v.ContainerID = pContainerID
  ORDER BY v.VehicleJobDate;
END //
DELIMITER ;
