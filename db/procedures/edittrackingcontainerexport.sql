DELIMITER //
-- Shipping Activities, outside terminal cargo: an update of an export container (its status, remarks, quotation sent and
-- whether it is sent to the terminal, which moves it to the terminal page). Each update is kept (trackingcontainerexport) and
-- the container takes its status.
CREATE PROCEDURE edittrackingcontainerexport(IN pContainerID INT, IN pcontainerStatus VARCHAR(50), IN pnorrarixid INT, IN puserID INT, IN pContainerRemarks VARCHAR(500),
  IN pDateUpdated DATETIME, IN pQuotationSent TINYINT(1), IN pTransportToTerminal TINYINT(1))
BEGIN
  INSERT INTO trackingcontainerexport (ContainerID, NorrarixID, Stage, containerStatus, ContainerRemarks, DateUpdated, ContainerTrackingUserID, QuotationSent, TransportToTerminal)
  VALUES (pContainerID, IFNULL(pnorrarixid, 0), 'PENDING', IFNULL(pcontainerStatus, ''), IFNULL(pContainerRemarks, ''), IFNULL(pDateUpdated, NOW()), IFNULL(puserID, 0),
    IFNULL(pQuotationSent, 0), IFNULL(pTransportToTerminal, 0));
  UPDATE shipmentcontainers SET containerStatus = pcontainerStatus WHERE shipmentcontainerid = pContainerID AND IFNULL(pcontainerStatus, '') <> '';
END //
DELIMITER ;
