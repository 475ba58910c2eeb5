DELIMITER //
-- Terminal: a container sent to the terminal (Shipping Activities, pending page, Transport to Terminal) is kept there for its
-- client and job from the date in; with no terminal given it is its export BL's loading terminal. A container already at a
-- terminal (not yet evacuated) is not placed twice. evacuatedToShipyard closes the record.
CREATE PROCEDURE addterminalContainer(IN pNumberBooked INT, IN pterminalID INT, IN pcontainerid INT, IN puserid INT, IN pExpectedDateOut DATETIME,
  IN pDateIn DATETIME, IN plogID INT, IN pClientID INT)
BEGIN
  INSERT INTO terminalcontainers (NumberBooked, terminalID, containerID, userid, ExpectedDateOut, DateIn, logID, ClientID, BookingID)
  SELECT IFNULL(pNumberBooked, 0), IF(IFNULL(pterminalID, 0) <> 0, pterminalID, IFNULL(m.LoadingTerminalId, 0)), sc.shipmentcontainerid, IFNULL(puserid, 0),
    pExpectedDateOut, pDateIn, IFNULL(plogID, 0), IFNULL(pClientID, 0), IFNULL(sc.BookingID, 0)
  FROM shipmentcontainers sc LEFT JOIN oceanmasters m ON m.oceanmasterid = sc.oceanmasterid
  WHERE sc.shipmentcontainerid = pcontainerid
    AND NOT EXISTS (SELECT 1 FROM terminalcontainers t WHERE t.containerID = pcontainerid AND t.ActualDateOut IS NULL);
END //
DELIMITER ;
