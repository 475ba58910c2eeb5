DELIMITER //
CREATE PROCEDURE selectshipmentcontainerByHouseID(IN pHseId INT)
BEGIN
  -- The containers of a house's shipment (its master).
  SELECT c.shipmentcontainerid containerid, c.oceanmasterid masterid, c.containerNumber, c.grossWeight, c.containertype, c.sealNumber Sealnumber, c.containerStatus,
    c.volume, c.Description packageDescription, c.PackageType, c.NoOfPkgs PackageQty
  FROM shipmentcontainers c JOIN norrarix n ON n.oceanmasterid = c.oceanmasterid WHERE n.norrarixid = pHseId ORDER BY c.shipmentcontainerid;
END //
DELIMITER ;
