DELIMITER //
-- The containers of a shipment: the screen passes its master (BL) id here; for a booking without a BL (master 0) the
-- containers entered on that booking (pBookingLogID, its log id).
CREATE PROCEDURE selectTransportshipmentcontainer(IN pLogID INT, IN pBookingLogID INT)
BEGIN
  SELECT sc.shipmentcontainerid containerid, sc.oceanmasterid masterid, sc.containerNumber, sc.grossWeight, sc.containertype, sc.sealNumber Sealnumber, sc.containerStatus,
    sc.volume, sc.Description packageDescription, sc.PackageType, sc.NoOfPkgs PackageQty, sc.LogID
  FROM shipmentcontainers sc 
  WHERE sc.oceanmasterid = pLogID AND (pLogID <> 0 OR sc.LogID = pBookingLogID)
  ORDER BY sc.containerNumber;
END //
DELIMITER ;
