DELIMITER //
CREATE PROCEDURE selectdestination()
BEGIN
  SELECT transportdestinationID destinationID, transportdestination destination, 0 destinationRate, 0 destination40Rate
  FROM transportdestination ORDER BY transportdestination;
END //
DELIMITER ;
