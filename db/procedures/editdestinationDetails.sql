DELIMITER //
CREATE PROCEDURE editdestinationDetails(IN pdestinationID INT, IN pdestinationName VARCHAR(150), IN pdestinationRate DECIMAL(16,2), IN pDestination40Rate DECIMAL(16,2))
BEGIN
  UPDATE transportdestination SET transportdestination = pdestinationName, DestinationRate = IFNULL(pdestinationRate, 0), Destination40Rate = IFNULL(pDestination40Rate, 0)
  WHERE transportdestinationID = pdestinationID;
END //
DELIMITER ;
