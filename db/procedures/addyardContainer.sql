DELIMITER //
-- A booked container placed in a yard for a client, to leave by the expected date; a yard marked ShipYard makes it a
-- shipyard container.
CREATE PROCEDURE addyardContainer(IN pNumberBooked INT, IN pYardID INT, IN pcontainerid INT, IN puserid INT, IN pExpectedDateOut DATETIME, IN pDateIn DATETIME, IN plogID INT, IN pClientID INT)
BEGIN
  INSERT INTO yardcontainers (NumberBooked, YardID, containerid, userid, ExpectedDateOut, DateIn, logID, ClientID, YardType)
  SELECT IFNULL(pNumberBooked, 0), pYardID, pcontainerid, puserid, pExpectedDateOut, pDateIn, IFNULL(plogID, 0), IFNULL(pClientID, 0), IF(y.ShipYard, 'SHIPYARD', 'YARD')
  FROM companyyards y WHERE y.yardID = pYardID;
END //
DELIMITER ;
