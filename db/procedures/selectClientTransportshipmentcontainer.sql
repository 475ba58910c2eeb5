DELIMITER //
-- The containers entered on a client's log book jobs.
CREATE PROCEDURE selectClientTransportshipmentcontainer(IN pClientID INT)
BEGIN
  SELECT sc.shipmentcontainerid containerid, sc.oceanmasterid masterid, sc.containerNumber, sc.grossWeight, sc.containertype, sc.sealNumber Sealnumber, sc.containerStatus,
    sc.volume, sc.Description packageDescription, sc.PackageType, sc.NoOfPkgs PackageQty, sc.LogID
  FROM shipmentcontainers sc INNER JOIN logbook l ON l.logID = sc.LogID
  WHERE l.ClientID = pClientID
  ORDER BY sc.containerNumber;
END //
DELIMITER ;
