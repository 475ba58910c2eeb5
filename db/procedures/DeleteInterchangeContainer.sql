DELIMITER //
-- Takes a container off an interchange.
CREATE PROCEDURE DeleteInterchangeContainer(IN pTransContainerID INT)
BEGIN
  DELETE FROM interchangecontainers WHERE transContainerID = pTransContainerID;
END //
DELIMITER ;
