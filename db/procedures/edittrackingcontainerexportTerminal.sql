DELIMITER //
-- Shipping Activities, terminal page: an update of an export container at the terminal (gate opened, charges paid, evacuated
-- to shipside on a date, which moves it to the shipment departure page). Each update is kept (trackingcontainerexport) and
-- the container takes its status.
CREATE PROCEDURE edittrackingcontainerexportTerminal(IN pContainerID INT, IN pcontainerStatus VARCHAR(50), IN pContainerRemarks VARCHAR(500), IN pnorrarixid INT, IN puserID INT,
  IN pDateUpdated DATETIME, IN pGateOpened TINYINT(1), IN pDateGateOpened DATETIME, IN pEvacuatedToShipside TINYINT(1), IN pTerminalChargesPaid TINYINT(1), IN pDateEvacuated DATETIME)
BEGIN
  INSERT INTO trackingcontainerexport (ContainerID, NorrarixID, Stage, containerStatus, ContainerRemarks, DateUpdated, ContainerTrackingUserID, TransportToTerminal, GateOpened,
    DateGateOpened, TerminalChargesPaid, EvacuatedToShipside, EvacuationDate)
  VALUES (pContainerID, IFNULL(pnorrarixid, 0), 'TERMINAL', IFNULL(pcontainerStatus, ''), IFNULL(pContainerRemarks, ''), IFNULL(pDateUpdated, NOW()), IFNULL(puserID, 0), 1,
    IFNULL(pGateOpened, 0), IF(pGateOpened, pDateGateOpened, NULL), IFNULL(pTerminalChargesPaid, 0), IFNULL(pEvacuatedToShipside, 0), IF(pEvacuatedToShipside, pDateEvacuated, NULL));
  UPDATE shipmentcontainers SET containerStatus = pcontainerStatus WHERE shipmentcontainerid = pContainerID AND IFNULL(pcontainerStatus, '') <> '';
END //
DELIMITER ;
