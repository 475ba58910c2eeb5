DELIMITER //
CREATE PROCEDURE selectShipmentContainerOutsideTrucks(IN pnorrarixID INT)
BEGIN
  SELECT t.TruckContID, sc.shipmentcontainerid, sc.containerNumber containernumber, t.TruckID, t.RegistrationNo
  FROM norrarix n
  JOIN shipmentcontainers sc ON sc.oceanmasterid = n.oceanmasterid
  LEFT JOIN transportcontainertrucks t ON t.ContainerID = sc.shipmentcontainerid AND t.norrarixid = n.norrarixid AND t.InsideTruck = 0
  WHERE n.norrarixid = pnorrarixID
  ORDER BY sc.containerNumber;
END //
DELIMITER ;
