DELIMITER //
CREATE PROCEDURE selectshipmentcontainer(IN pmasterid INT)
BEGIN
  -- The containers of one shipment (master), as its containers screen lists them, with the expense request that a
  -- container's costs were last asked on (PettyCashTransID, 0 where none): the Expense Request screen ticks and reddens those.
  SELECT c.shipmentcontainerid containerid, c.oceanmasterid masterid, c.containerNumber, c.grossWeight, c.containertype, c.sealNumber Sealnumber,
    c.containerStatus, c.volume, c.Description packageDescription, c.PackageType, c.NoOfPkgs PackageQty,
    IFNULL((SELECT MAX(r.pettycashRequestid) FROM pettycashrequests r WHERE r.ContainerID = c.shipmentcontainerid
      OR (r.ContainerID = 0 AND r.ContainerNumber <> '' AND r.ContainerNumber = c.containerNumber)), 0) PettyCashTransID
  FROM shipmentcontainers c
  WHERE c.oceanmasterid = pmasterid
  ORDER BY c.shipmentcontainerid;
END //
DELIMITER ;
