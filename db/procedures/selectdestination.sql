DELIMITER //
CREATE PROCEDURE selectdestination()
BEGIN
  SELECT transportdestinationID destinationID, transportdestination destination, DestinationRate destinationRate, Destination40Rate destination40Rate
  FROM transportdestination ORDER BY transportdestination;
END //
DELIMITER ;
