DELIMITER //
-- Export BL, shipyard containers (Save BL Containers): the LOADED containers of the booking picked are shipped on the BL
-- (pMasterID), so they follow it through the Shipping Activities; their log book jobs take the BL.
CREATE PROCEDURE addTerminalBLContainers(IN pBookID INT, IN pMasterID INT)
BEGIN
  UPDATE shipmentcontainers sc SET sc.oceanmasterid = pMasterID
  WHERE pBookID <> 0 AND sc.containerStatus = 'LOADED'
    AND (sc.BookingID = pBookID OR sc.shipmentcontainerid IN (SELECT yc.containerid FROM yardcontainers yc WHERE yc.BookID = pBookID));
  UPDATE logbook l SET l.OceanmasterID = pMasterID
  WHERE l.logID IN (SELECT sc.LogID FROM shipmentcontainers sc WHERE sc.oceanmasterid = pMasterID AND sc.LogID <> 0);
END //
DELIMITER ;
