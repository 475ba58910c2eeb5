DELIMITER //
-- A place trucks go (Destination screen) with its 20ft and 40ft transport rates; the log book, sales and transport
-- screens offer it as origin and destination.
CREATE PROCEDURE adddestinationDetails(IN pDestination40Rate DECIMAL(16,2), IN pDestinationRate DECIMAL(16,2), IN pdestinationName VARCHAR(150))
BEGIN
  INSERT INTO transportdestination (transportdestination, DestinationRate, Destination40Rate) VALUES (pdestinationName, IFNULL(pDestinationRate, 0), IFNULL(pDestination40Rate, 0));
END //
DELIMITER ;
