DELIMITER //
CREATE PROCEDURE selectshipmentcontainer(IN pmasterid INT)
BEGIN
  -- The containers of one shipment (master), as its containers screen lists them.
  SELECT shipmentcontainerid containerid, oceanmasterid masterid, containerNumber, grossWeight, containertype, sealNumber Sealnumber, containerStatus, volume,
    Description packageDescription, PackageType, NoOfPkgs PackageQty, 0 PettyCashTransID
  FROM shipmentcontainers WHERE oceanmasterid = pmasterid ORDER BY shipmentcontainerid;
END //
DELIMITER ;
