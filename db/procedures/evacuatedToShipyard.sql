DELIMITER //
-- Shipping Activities, terminal page: a container evacuated from the terminal to a shipyard on a date. Its yard record moves
-- to that shipyard (one is made when it had none), in for the client and its booking from the evacuation date until the
-- vessel's date, so the Shipyard screen lists it; a terminal record of it is closed on that date.
CREATE PROCEDURE evacuatedToShipyard(IN pclientID INT, IN pYardID INT, IN plogID INT, IN pETA DATETIME, IN pEvacDate DATETIME, IN pContainerID INT, IN pBookingID INT)
BEGIN
  IF EXISTS (SELECT 1 FROM yardcontainers WHERE containerid = pContainerID) THEN
    UPDATE yardcontainers SET YardID = pYardID, DateIn = pEvacDate, ExpectedDateOut = pETA, ClientID = IF(IFNULL(pclientID, 0) <> 0, pclientID, ClientID),
      logID = IF(IFNULL(plogID, 0) <> 0, plogID, logID), BookID = IF(IFNULL(pBookingID, 0) <> 0, pBookingID, BookID), YardType = 'SHIPYARD'
    WHERE containerid = pContainerID;
  ELSE
    INSERT INTO yardcontainers (YardID, containerid, logID, ClientID, DateIn, ExpectedDateOut, BookID, YardType)
    VALUES (pYardID, pContainerID, IFNULL(plogID, 0), IFNULL(pclientID, 0), pEvacDate, pETA, IFNULL(pBookingID, 0), 'SHIPYARD');
  END IF;
  UPDATE terminalcontainers SET ActualDateOut = pEvacDate WHERE containerID = pContainerID AND ActualDateOut IS NULL;
END //
DELIMITER ;
