DELIMITER //
-- Shipyard: a container's status (kept when none is picked: the list offers only ADDED TO BL and SHORT SHIPPED) and details.
CREATE PROCEDURE editShipYardContainer(IN pyardContainerID INT, IN pDetails VARCHAR(255), IN pContainerStatus VARCHAR(50), IN pContainerID INT, IN pClientID INT)
BEGIN
  UPDATE yardcontainers SET Details = IFNULL(pDetails, ''), ClientID = pClientID WHERE yardContainerID = pyardContainerID;
  UPDATE shipmentcontainers SET containerStatus = IF(IFNULL(pContainerStatus, '') <> '', pContainerStatus, containerStatus) WHERE shipmentcontainerid = pContainerID;
END //
DELIMITER ;
