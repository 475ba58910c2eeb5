DELIMITER //
-- The containers of a shipment: the screen passes its master (BL) id here; 0 gives the containers entered on bookings
-- without a BL.
CREATE PROCEDURE selectTransportshipmentcontainer(IN pLogID INT)
BEGIN
  SELECT sc.shipmentcontainerid containerid, sc.oceanmasterid masterid, sc.containerNumber, sc.grossWeight, sc.containertype, sc.sealNumber Sealnumber, sc.containerStatus,
    sc.volume, sc.Description packageDescription, sc.PackageType, sc.NoOfPkgs PackageQty, sc.LogID
  FROM shipmentcontainers sc 
  WHERE sc.oceanmasterid = pLogID
  ORDER BY sc.containerNumber;
END //
DELIMITER ;
