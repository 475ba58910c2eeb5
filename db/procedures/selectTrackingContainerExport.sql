DELIMITER //
-- The updates of an export container, oldest first (the Shipping Activities pages list them and show the last one).
CREATE PROCEDURE selectTrackingContainerExport(IN pContainerID INT)
BEGIN
  SELECT t.TrackingID, t.ContainerID, t.NorrarixID, t.Stage, t.containerStatus, t.ContainerRemarks, IFNULL(t.DateUpdated, t.DateGateOpened) DateUpdated, t.ContainerTrackingUserID,
    t.QuotationSent, t.TransportToTerminal, t.CustomRelease, t.GateOpened, IFNULL(t.DateGateOpened, '2001-01-01') DateGateOpened, t.EvacuatedToShipside,
    t.TerminalChargesPaid, t.Loaded, t.InvoiceRaised, t.ShippingLineChargesPaid, t.OBLGenerated, t.VesselDeparture,
    IFNULL(t.VesselDepartureDate, '2001-01-01') VesselDepartureDate, t.ReadyForBilling, IFNULL(t.EvacuationDate, '2001-01-01') EvacuationDate
  FROM trackingcontainerexport t
  WHERE t.ContainerID = pContainerID
  ORDER BY t.DateUpdated, t.TrackingID;
END //
DELIMITER ;
