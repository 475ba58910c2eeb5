DELIMITER //
-- Shipping Activities, shipment departure page: an update of an export container at shipside (loaded, invoice raised, line
-- charges paid, OBL generated, ready for billing, the vessel's departure and its date, which makes it shipped). Each update is
-- kept (trackingcontainerexport), the container takes its status and a departure its date as its BL's sailing date
-- (the lists' ETD).
CREATE PROCEDURE edittrackingcontainerexportShipside(IN pContainerID INT, IN pcontainerStatus VARCHAR(50), IN pContainerRemarks VARCHAR(500), IN pnorrarixid INT, IN puserID INT,
  IN pDateUpdated DATETIME, IN pLoaded TINYINT(1), IN pInvoiceRaised TINYINT(1), IN pShippingLineChargesPaid TINYINT(1), IN pOBLGenerated TINYINT(1), IN pVesselDeparture TINYINT(1),
  IN pVesselDepartureDate DATETIME, IN pReadyForBilling TINYINT(1))
BEGIN
  INSERT INTO trackingcontainerexport (ContainerID, NorrarixID, Stage, containerStatus, ContainerRemarks, DateUpdated, ContainerTrackingUserID, TransportToTerminal,
    EvacuatedToShipside, Loaded, InvoiceRaised, ShippingLineChargesPaid, OBLGenerated, VesselDeparture, VesselDepartureDate, ReadyForBilling)
  VALUES (pContainerID, IFNULL(pnorrarixid, 0), 'SHIPSIDE', IFNULL(pcontainerStatus, ''), IFNULL(pContainerRemarks, ''), IFNULL(pDateUpdated, NOW()), IFNULL(puserID, 0), 1, 1,
    IFNULL(pLoaded, 0), IFNULL(pInvoiceRaised, 0), IFNULL(pShippingLineChargesPaid, 0), IFNULL(pOBLGenerated, 0), IFNULL(pVesselDeparture, 0),
    IF(pVesselDeparture, pVesselDepartureDate, NULL), IFNULL(pReadyForBilling, 0));
  UPDATE shipmentcontainers SET containerStatus = pcontainerStatus WHERE shipmentcontainerid = pContainerID AND IFNULL(pcontainerStatus, '') <> '';
  UPDATE oceanmasters m JOIN shipmentcontainers sc ON sc.oceanmasterid = m.oceanmasterid SET m.SailingDate = pVesselDepartureDate
  WHERE sc.shipmentcontainerid = pContainerID AND pVesselDeparture;
END //
DELIMITER ;
