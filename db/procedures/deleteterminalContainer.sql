DELIMITER //
CREATE PROCEDURE deleteterminalContainer(IN pterminalContainerID INT)
BEGIN
  DELETE FROM terminalcontainers WHERE terminalContainerID = pterminalContainerID;
END //
DELIMITER ;
