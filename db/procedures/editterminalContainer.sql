DELIMITER //
-- Terminal: a container's status, details, dates in and of loading.
CREATE PROCEDURE editterminalContainer(IN pterminalContainerID INT, IN pDetails VARCHAR(255), IN pContainerStatus VARCHAR(50), IN pContainerID INT, IN pClientID INT, IN pDateIn DATETIME,
  IN pLoadingDate DATETIME, IN pLogID INT)
BEGIN
  UPDATE terminalcontainers SET Details = IFNULL(pDetails, ''), ClientID = pClientID, DateIn = pDateIn, ExpectedDateOut = pLoadingDate, logID = IFNULL(pLogID, logID)
  WHERE terminalContainerID = pterminalContainerID;
  UPDATE shipmentcontainers SET containerStatus = IFNULL(pContainerStatus, containerStatus) WHERE shipmentcontainerid = pContainerID;
END //
DELIMITER ;
